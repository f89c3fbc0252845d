Partial Class frmDamageEdit
    Inherits TMS.GUI.Control.CBaseForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'CTextEdit11
        '
        Me.CTextEdit11.Tag = "IFM_DAMAGE.CAR_POL"
        '
        'CDateEdit1
        '
        Me.CDateEdit1.EditValue = Nothing
        Me.CDateEdit1.EnterMoveNextControl = True
        Me.CDateEdit1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.CDateEdit1.Location = New System.Drawing.Point(394, 2)
        Me.CDateEdit1.Margin = New System.Windows.Forms.Padding(2)
        Me.CDateEdit1.Name = "CDateEdit1"
        Me.CDateEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CDateEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CDateEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CDateEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CDateEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CDateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CDateEdit1.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.CDateEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.CDateEdit1.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.CDateEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.CDateEdit1.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.CDateEdit1.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CDateEdit1.Size = New System.Drawing.Size(160, 23)
        Me.CDateEdit1.TabIndex = 1
        Me.CDateEdit1.Tag = "IFM_DAMAGE.DAMAGE_DATE"
        '
        'btnPrint
        '
        Me.btnPrint.Appearance.BackColor = System.Drawing.Color.White
        Me.btnPrint.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnPrint.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPrint.Appearance.Options.UseBackColor = True
        Me.btnPrint.Appearance.Options.UseBorderColor = True
        Me.btnPrint.Appearance.Options.UseForeColor = True
        Me.btnPrint.ButtonColor = TMS.GUI.Control.buttonColor.Blue
        Me.btnPrint.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnPrint.Location = New System.Drawing.Point(983, 732)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(80, 30)
        Me.btnPrint.TabIndex = 37
        Me.btnPrint.Text = "打印(&P)"
        '
        'CButton2
        '
        Me.CButton2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CButton2.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton2.Appearance.Options.UseBackColor = True
        Me.CButton2.Appearance.Options.UseBorderColor = True
        Me.CButton2.Appearance.Options.UseForeColor = True
        Me.CButton2.ButtonColor = TMS.GUI.Control.buttonColor.Green
        Me.CButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton2.Location = New System.Drawing.Point(13, 9)
        Me.CButton2.Name = "CButton2"
        Me.CButton2.Size = New System.Drawing.Size(75, 21)
        Me.CButton2.TabIndex = 80
        Me.CButton2.Text = "查找车辆"
        '
        'cm
        '
        Me.cm.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.miLook, Me.miMenul})
        '
        'miLook
        '
        Me.miLook.Index = 0
        Me.miLook.Text = "查看附件"
        '
        'miMenul
        '
        Me.miMenul.Index = 1
        Me.miMenul.Text = "批量上传附件"
        '
        'btnAttachment
        '
        Me.btnAttachment.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnAttachment.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAttachment.Location = New System.Drawing.Point(754, 9)
        Me.btnAttachment.Name = "btnAttachment"
        Me.btnAttachment.Size = New System.Drawing.Size(80, 20)
        Me.btnAttachment.TabIndex = 87
        Me.btnAttachment.Text = "附件"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(10, 4)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(100, 21)
        Me.Label26.TabIndex = 52
        Me.Label26.Text = "质损单号"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtDAMAGE_ID
        '
        Me.edtDAMAGE_ID.EnterMoveNextControl = True
        Me.edtDAMAGE_ID.Location = New System.Drawing.Point(118, 3)
        Me.edtDAMAGE_ID.Margin = New System.Windows.Forms.Padding(2)
        Me.edtDAMAGE_ID.Name = "edtDAMAGE_ID"
        Me.edtDAMAGE_ID.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtDAMAGE_ID.Properties.Appearance.Options.UseForeColor = True
        Me.edtDAMAGE_ID.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtDAMAGE_ID.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtDAMAGE_ID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtDAMAGE_ID.Properties.ReadOnly = True
        Me.edtDAMAGE_ID.Size = New System.Drawing.Size(160, 23)
        Me.edtDAMAGE_ID.TabIndex = 1
        Me.edtDAMAGE_ID.Tag = "IFM_DAMAGE.DAMAGE_ID"
        '
        'edtamount
        '
        Me.edtamount.EnterMoveNextControl = True
        Me.edtamount.Location = New System.Drawing.Point(120, 58)
        Me.edtamount.Margin = New System.Windows.Forms.Padding(2)
        Me.edtamount.Name = "edtamount"
        Me.edtamount.Properties.Appearance.BackColor = System.Drawing.Color.Pink
        Me.edtamount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edtamount.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtamount.Properties.Appearance.Options.UseBackColor = True
        Me.edtamount.Properties.Appearance.Options.UseFont = True
        Me.edtamount.Properties.Appearance.Options.UseForeColor = True
        Me.edtamount.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtamount.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtamount.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtamount.Properties.DisplayFormat.FormatString = "c"
        Me.edtamount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.edtamount.Properties.EditFormat.FormatString = "c"
        Me.edtamount.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.edtamount.Properties.Mask.EditMask = "c"
        Me.edtamount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.edtamount.Size = New System.Drawing.Size(119, 25)
        Me.edtamount.TabIndex = 97
        Me.edtamount.Tag = "IFM_DAMAGE.HUIKUAN_ALL"
        '
        'edtApply
        '
        Me.edtApply.EnterMoveNextControl = True
        Me.edtApply.Location = New System.Drawing.Point(101, 740)
        Me.edtApply.Margin = New System.Windows.Forms.Padding(2)
        Me.edtApply.Name = "edtApply"
        Me.edtApply.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtApply.Properties.Appearance.Options.UseForeColor = True
        Me.edtApply.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtApply.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtApply.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtApply.Properties.ReadOnly = True
        Me.edtApply.Size = New System.Drawing.Size(160, 23)
        Me.edtApply.TabIndex = 111
        Me.edtApply.Tag = "IFM_DAMAGE.K1"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label10.Location = New System.Drawing.Point(18, 60)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(84, 21)
        Me.Label10.TabIndex = 96
        Me.Label10.Text = "支出总额"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grdJZ
        '
        Me.grdJZ.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdJZ.BizType = ""
        Me.grdJZ.CanExport = True
        Me.grdJZ.CanF1Copy = False
        Me.grdJZ.CanPrint = False
        Me.grdJZ.Location = New System.Drawing.Point(3, 6)
        Me.grdJZ.MainView = Me.GridView1
        Me.grdJZ.Name = "grdJZ"
        Me.grdJZ.QuickUpdateView = False
        Me.grdJZ.RowStyleField = ""
        Me.grdJZ.ShowOdd = True
        Me.grdJZ.ShowRowNumber = True
        Me.grdJZ.Size = New System.Drawing.Size(595, 165)
        Me.grdJZ.TabIndex = 99
        Me.grdJZ.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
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
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn11})
        Me.GridView1.GridControl = Me.grdJZ
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.IndicatorWidth = 40
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 28
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "进账时间"
        Me.GridColumn1.FieldName = "IN_DATE"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "进账公司"
        Me.GridColumn2.FieldName = "IN_COMPANY"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "进账金额"
        Me.GridColumn3.FieldName = "IN_AMOUNT"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "回销金额"
        Me.GridColumn4.FieldName = "HX_AMOUNT"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "回销日期"
        Me.GridColumn5.FieldName = "HX_DATE"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.Caption = "录入人"
        Me.GridColumn11.FieldName = "CREATE_BY"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 5
        '
        'btnDelHX
        '
        Me.btnDelHX.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelHX.Appearance.BackColor = System.Drawing.Color.White
        Me.btnDelHX.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnDelHX.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDelHX.Appearance.Options.UseBackColor = True
        Me.btnDelHX.Appearance.Options.UseBorderColor = True
        Me.btnDelHX.Appearance.Options.UseForeColor = True
        Me.btnDelHX.ButtonColor = TMS.GUI.Control.buttonColor.Blue
        Me.btnDelHX.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnDelHX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDelHX.Location = New System.Drawing.Point(504, 186)
        Me.btnDelHX.Name = "btnDelHX"
        Me.btnDelHX.Size = New System.Drawing.Size(86, 30)
        Me.btnDelHX.TabIndex = 124
        Me.btnDelHX.Text = "删除进账"
        '
        'btnAddHX
        '
        Me.btnAddHX.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAddHX.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.btnAddHX.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.btnAddHX.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnAddHX.Appearance.Options.UseBackColor = True
        Me.btnAddHX.Appearance.Options.UseBorderColor = True
        Me.btnAddHX.Appearance.Options.UseForeColor = True
        Me.btnAddHX.ButtonColor = TMS.GUI.Control.buttonColor.Green
        Me.btnAddHX.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnAddHX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAddHX.Location = New System.Drawing.Point(412, 186)
        Me.btnAddHX.Name = "btnAddHX"
        Me.btnAddHX.Size = New System.Drawing.Size(86, 30)
        Me.btnAddHX.TabIndex = 123
        Me.btnAddHX.Text = "新增进账"
        '
        'CTextEdit34
        '
        Me.CTextEdit34.EnterMoveNextControl = True
        Me.CTextEdit34.Location = New System.Drawing.Point(120, 180)
        Me.CTextEdit34.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit34.Name = "CTextEdit34"
        Me.CTextEdit34.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit34.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit34.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit34.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit34.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit34.Size = New System.Drawing.Size(395, 23)
        Me.CTextEdit34.TabIndex = 9
        Me.CTextEdit34.Tag = "IFM_DAMAGE.OTHER_REMARK"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(13, 180)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(83, 21)
        Me.Label45.TabIndex = 133
        Me.Label45.Text = "差额备注"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtChae
        '
        Me.edtChae.EnterMoveNextControl = True
        Me.edtChae.Location = New System.Drawing.Point(120, 154)
        Me.edtChae.Margin = New System.Windows.Forms.Padding(2)
        Me.edtChae.Name = "edtChae"
        Me.edtChae.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edtChae.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtChae.Properties.Appearance.Options.UseFont = True
        Me.edtChae.Properties.Appearance.Options.UseForeColor = True
        Me.edtChae.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtChae.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtChae.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtChae.Properties.DisplayFormat.FormatString = "c"
        Me.edtChae.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.edtChae.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.edtChae.Properties.ReadOnly = True
        Me.edtChae.Size = New System.Drawing.Size(119, 25)
        Me.edtChae.TabIndex = 3
        Me.edtChae.Tag = "IFM_DAMAGE.OTHER_AMOUNT"
        '
        'Label43
        '
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Red
        Me.Label43.Location = New System.Drawing.Point(13, 155)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(83, 21)
        Me.Label43.TabIndex = 131
        Me.Label43.Text = "差额(盈亏)"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtFujia1
        '
        Me.edtFujia1.EnterMoveNextControl = True
        Me.edtFujia1.Location = New System.Drawing.Point(120, 103)
        Me.edtFujia1.Margin = New System.Windows.Forms.Padding(2)
        Me.edtFujia1.Name = "edtFujia1"
        Me.edtFujia1.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.edtFujia1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtFujia1.Properties.Appearance.Options.UseBackColor = True
        Me.edtFujia1.Properties.Appearance.Options.UseForeColor = True
        Me.edtFujia1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtFujia1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtFujia1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtFujia1.Size = New System.Drawing.Size(119, 23)
        Me.edtFujia1.TabIndex = 1
        Me.edtFujia1.Tag = "IFM_DAMAGE.BAOXIAN_BLP"
        '
        'lblDM1
        '
        Me.lblDM1.Location = New System.Drawing.Point(15, 103)
        Me.lblDM1.Name = "lblDM1"
        Me.lblDM1.Size = New System.Drawing.Size(110, 21)
        Me.lblDM1.TabIndex = 127
        Me.lblDM1.Text = "附加考核1"
        Me.lblDM1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl2.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl2.Controls.Add(Me.Panel1)
        Me.GroupControl2.Controls.Add(Me.XtraTabControl3)
        Me.GroupControl2.Controls.Add(Me.XtraTabControl1)
        Me.GroupControl2.FireScrollEventOnMouseWheel = True
        Me.GroupControl2.Location = New System.Drawing.Point(24, 5)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(592, 692)
        Me.GroupControl2.TabIndex = 102
        Me.GroupControl2.Text = "质损跟踪处理单"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.CComboBoxEdit16)
        Me.Panel1.Controls.Add(Me.edtDAMAGE_ID)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.CDateEdit1)
        Me.Panel1.Location = New System.Drawing.Point(12, 26)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(563, 57)
        Me.Panel1.TabIndex = 233
        '
        'CComboBoxEdit16
        '
        Me.CComboBoxEdit16.EditValue = ""
        Me.CComboBoxEdit16.EnterMoveNextControl = True
        Me.CComboBoxEdit16.Location = New System.Drawing.Point(394, 29)
        Me.CComboBoxEdit16.Name = "CComboBoxEdit16"
        Me.CComboBoxEdit16.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CComboBoxEdit16.Properties.Appearance.Options.UseForeColor = True
        Me.CComboBoxEdit16.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CComboBoxEdit16.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CComboBoxEdit16.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CComboBoxEdit16.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CComboBoxEdit16.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.CComboBoxEdit16.Size = New System.Drawing.Size(160, 23)
        Me.CComboBoxEdit16.TabIndex = 7
        Me.CComboBoxEdit16.Tag = "IFM_DAMAGE.ZEREN"
        Me.CComboBoxEdit16.TypeCode = "13"
        '
        'XtraTabControl3
        '
        Me.XtraTabControl3.Location = New System.Drawing.Point(8, 346)
        Me.XtraTabControl3.Name = "XtraTabControl3"
        Me.XtraTabControl3.SelectedTabPage = Me.XtraTabPage5
        Me.XtraTabControl3.Size = New System.Drawing.Size(572, 339)
        Me.XtraTabControl3.TabIndex = 233
        Me.XtraTabControl3.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage5, Me.XtraTabPage6, Me.XtraTabPage8})
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.PanelControl2)
        Me.XtraTabPage5.Controls.Add(Me.PanelControl1)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(564, 310)
        Me.XtraTabPage5.Text = "考核信息"
        '
        'PanelControl2
        '
        Me.PanelControl2.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.PanelControl2.Appearance.Options.UseBackColor = True
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.edt92)
        Me.PanelControl2.Controls.Add(Me.lb92)
        Me.PanelControl2.Controls.Add(Me.edt91)
        Me.PanelControl2.Controls.Add(Me.lb91)
        Me.PanelControl2.Controls.Add(Me.edtKaoheDriver)
        Me.PanelControl2.Controls.Add(Me.Label68)
        Me.PanelControl2.Controls.Add(Me.edtfujia2)
        Me.PanelControl2.Controls.Add(Me.lblDM2)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Controls.Add(Me.CTextEdit10)
        Me.PanelControl2.Controls.Add(Me.Label23)
        Me.PanelControl2.Controls.Add(Me.edtFujia1)
        Me.PanelControl2.Controls.Add(Me.Label13)
        Me.PanelControl2.Controls.Add(Me.edtBaoxianHui)
        Me.PanelControl2.Controls.Add(Me.edtMaichu)
        Me.PanelControl2.Controls.Add(Me.Label33)
        Me.PanelControl2.Controls.Add(Me.CTextEdit34)
        Me.PanelControl2.Controls.Add(Me.Label45)
        Me.PanelControl2.Controls.Add(Me.edtFakuan)
        Me.PanelControl2.Controls.Add(Me.edtkaohe)
        Me.PanelControl2.Controls.Add(Me.lblDM1)
        Me.PanelControl2.Controls.Add(Me.Label11)
        Me.PanelControl2.Controls.Add(Me.edtChae)
        Me.PanelControl2.Controls.Add(Me.Label22)
        Me.PanelControl2.Controls.Add(Me.Label43)
        Me.PanelControl2.Controls.Add(Me.CTextEdit39)
        Me.PanelControl2.Controls.Add(Me.Label47)
        Me.PanelControl2.Location = New System.Drawing.Point(0, 98)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(565, 213)
        Me.PanelControl2.TabIndex = 162
        '
        'edt92
        '
        Me.edt92.EnterMoveNextControl = True
        Me.edt92.Location = New System.Drawing.Point(484, 154)
        Me.edt92.Margin = New System.Windows.Forms.Padding(2)
        Me.edt92.Name = "edt92"
        Me.edt92.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edt92.Properties.Appearance.Options.UseForeColor = True
        Me.edt92.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edt92.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edt92.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edt92.Size = New System.Drawing.Size(70, 23)
        Me.edt92.TabIndex = 272
        Me.edt92.Tag = "IFM_DAMAGE.BX2"
        '
        'lb92
        '
        Me.lb92.AutoSize = True
        Me.lb92.Location = New System.Drawing.Point(419, 157)
        Me.lb92.Name = "lb92"
        Me.lb92.Size = New System.Drawing.Size(56, 17)
        Me.lb92.TabIndex = 273
        Me.lb92.Text = "保险回款"
        Me.lb92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edt91
        '
        Me.edt91.EnterMoveNextControl = True
        Me.edt91.Location = New System.Drawing.Point(341, 153)
        Me.edt91.Margin = New System.Windows.Forms.Padding(2)
        Me.edt91.Name = "edt91"
        Me.edt91.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edt91.Properties.Appearance.Options.UseForeColor = True
        Me.edt91.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edt91.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edt91.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edt91.Size = New System.Drawing.Size(70, 23)
        Me.edt91.TabIndex = 270
        Me.edt91.Tag = "IFM_DAMAGE.BX1"
        '
        'lb91
        '
        Me.lb91.AutoSize = True
        Me.lb91.Location = New System.Drawing.Point(252, 157)
        Me.lb91.Name = "lb91"
        Me.lb91.Size = New System.Drawing.Size(80, 17)
        Me.lb91.TabIndex = 271
        Me.lb91.Text = "一体化及其他"
        Me.lb91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtKaoheDriver
        '
        Me.edtKaoheDriver.EnterMoveNextControl = True
        Me.edtKaoheDriver.Location = New System.Drawing.Point(120, 31)
        Me.edtKaoheDriver.Margin = New System.Windows.Forms.Padding(2)
        Me.edtKaoheDriver.Name = "edtKaoheDriver"
        Me.edtKaoheDriver.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.edtKaoheDriver.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtKaoheDriver.Properties.Appearance.Options.UseBackColor = True
        Me.edtKaoheDriver.Properties.Appearance.Options.UseForeColor = True
        Me.edtKaoheDriver.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtKaoheDriver.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtKaoheDriver.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtKaoheDriver.Size = New System.Drawing.Size(119, 23)
        Me.edtKaoheDriver.TabIndex = 256
        Me.edtKaoheDriver.Tag = "IFM_DAMAGE.DRIVER2"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Blue
        Me.Label68.Location = New System.Drawing.Point(15, 34)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(68, 17)
        Me.Label68.TabIndex = 257
        Me.Label68.Text = "实际责任人"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtfujia2
        '
        Me.edtfujia2.EnterMoveNextControl = True
        Me.edtfujia2.Location = New System.Drawing.Point(120, 127)
        Me.edtfujia2.Margin = New System.Windows.Forms.Padding(2)
        Me.edtfujia2.Name = "edtfujia2"
        Me.edtfujia2.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.edtfujia2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtfujia2.Properties.Appearance.Options.UseBackColor = True
        Me.edtfujia2.Properties.Appearance.Options.UseForeColor = True
        Me.edtfujia2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtfujia2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtfujia2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtfujia2.Size = New System.Drawing.Size(119, 23)
        Me.edtfujia2.TabIndex = 254
        Me.edtfujia2.Tag = "IFM_DAMAGE.SJ2"
        '
        'lblDM2
        '
        Me.lblDM2.Location = New System.Drawing.Point(14, 127)
        Me.lblDM2.Name = "lblDM2"
        Me.lblDM2.Size = New System.Drawing.Size(110, 21)
        Me.lblDM2.TabIndex = 255
        Me.lblDM2.Text = "附加考核2"
        Me.lblDM2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.LineColor = System.Drawing.Color.Gray
        Me.LabelControl3.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LabelControl3.LineVisible = True
        Me.LabelControl3.Location = New System.Drawing.Point(283, 82)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(232, 19)
        Me.LabelControl3.TabIndex = 253
        Me.LabelControl3.Text = "回销部分"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.LineColor = System.Drawing.Color.Gray
        Me.LabelControl2.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LabelControl2.LineVisible = True
        Me.LabelControl2.Location = New System.Drawing.Point(283, 8)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(232, 23)
        Me.LabelControl2.TabIndex = 253
        Me.LabelControl2.Text = "外协扣款部分"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.LineColor = System.Drawing.Color.Gray
        Me.LabelControl1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LabelControl1.LineVisible = True
        Me.LabelControl1.Location = New System.Drawing.Point(19, 8)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(220, 23)
        Me.LabelControl1.TabIndex = 252
        Me.LabelControl1.Text = "司机考核部分"
        '
        'CTextEdit10
        '
        Me.CTextEdit10.EnterMoveNextControl = True
        Me.CTextEdit10.Location = New System.Drawing.Point(396, 32)
        Me.CTextEdit10.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit10.Name = "CTextEdit10"
        Me.CTextEdit10.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CTextEdit10.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit10.Properties.Appearance.Options.UseBackColor = True
        Me.CTextEdit10.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit10.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit10.Properties.AppearanceFocused.Options.UseBackColor = True
    End Sub

End Class
