Imports TMS.GUI.Control
Partial Public Class frmDamageEdit
    Inherits TMS.GUI.Control.CBaseForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.CTextEdit10.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit10.Size = New System.Drawing.Size(119, 23)
        Me.CTextEdit10.TabIndex = 6
        Me.CTextEdit10.Tag = "IFM_DAMAGE.DIANFU_AMOUNT2"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(280, 33)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(111, 21)
        Me.Label23.TabIndex = 230
        Me.Label23.Text = "外协代收代付"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(280, 103)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(81, 21)
        Me.Label13.TabIndex = 234
        Me.Label13.Text = "保险总回款"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtBaoxianHui
        '
        Me.edtBaoxianHui.EnterMoveNextControl = True
        Me.edtBaoxianHui.Location = New System.Drawing.Point(396, 103)
        Me.edtBaoxianHui.Margin = New System.Windows.Forms.Padding(2)
        Me.edtBaoxianHui.Name = "edtBaoxianHui"
        Me.edtBaoxianHui.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.edtBaoxianHui.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtBaoxianHui.Properties.Appearance.Options.UseBackColor = True
        Me.edtBaoxianHui.Properties.Appearance.Options.UseForeColor = True
        Me.edtBaoxianHui.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtBaoxianHui.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtBaoxianHui.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtBaoxianHui.Size = New System.Drawing.Size(119, 23)
        Me.edtBaoxianHui.TabIndex = 233
        Me.edtBaoxianHui.Tag = "IFM_DAMAGE.BAOXIAN_AMOUNT"
        '
        'edtMaichu
        '
        Me.edtMaichu.EnterMoveNextControl = True
        Me.edtMaichu.Location = New System.Drawing.Point(396, 128)
        Me.edtMaichu.Margin = New System.Windows.Forms.Padding(2)
        Me.edtMaichu.Name = "edtMaichu"
        Me.edtMaichu.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.edtMaichu.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtMaichu.Properties.Appearance.Options.UseBackColor = True
        Me.edtMaichu.Properties.Appearance.Options.UseForeColor = True
        Me.edtMaichu.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtMaichu.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtMaichu.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtMaichu.Size = New System.Drawing.Size(119, 23)
        Me.edtMaichu.TabIndex = 250
        Me.edtMaichu.Tag = "IFM_DAMAGE.SELL_AMOUNT"
        '
        'Label33
        '
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(280, 129)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(99, 21)
        Me.Label33.TabIndex = 251
        Me.Label33.Text = "买断卖出金额"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtFakuan
        '
        Me.edtFakuan.EnterMoveNextControl = True
        Me.edtFakuan.Location = New System.Drawing.Point(120, 55)
        Me.edtFakuan.Margin = New System.Windows.Forms.Padding(2)
        Me.edtFakuan.Name = "edtFakuan"
        Me.edtFakuan.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.edtFakuan.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtFakuan.Properties.Appearance.Options.UseBackColor = True
        Me.edtFakuan.Properties.Appearance.Options.UseForeColor = True
        Me.edtFakuan.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtFakuan.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtFakuan.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtFakuan.Size = New System.Drawing.Size(119, 23)
        Me.edtFakuan.TabIndex = 6
        Me.edtFakuan.Tag = "IFM_DAMAGE.DRIVER_MP"
        '
        'edtkaohe
        '
        Me.edtkaohe.EnterMoveNextControl = True
        Me.edtkaohe.Location = New System.Drawing.Point(120, 79)
        Me.edtkaohe.Margin = New System.Windows.Forms.Padding(2)
        Me.edtkaohe.Name = "edtkaohe"
        Me.edtkaohe.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.edtkaohe.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtkaohe.Properties.Appearance.Options.UseBackColor = True
        Me.edtkaohe.Properties.Appearance.Options.UseForeColor = True
        Me.edtkaohe.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtkaohe.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtkaohe.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtkaohe.Size = New System.Drawing.Size(119, 23)
        Me.edtkaohe.TabIndex = 6
        Me.edtkaohe.Tag = "IFM_DAMAGE.DRIVER_AMOUNT"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(15, 58)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 17)
        Me.Label11.TabIndex = 146
        Me.Label11.Text = "上家罚款"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label22.Location = New System.Drawing.Point(15, 80)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(67, 21)
        Me.Label22.TabIndex = 146
        Me.Label22.Text = "司机考核"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit39
        '
        Me.CTextEdit39.EnterMoveNextControl = True
        Me.CTextEdit39.Location = New System.Drawing.Point(396, 56)
        Me.CTextEdit39.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit39.Name = "CTextEdit39"
        Me.CTextEdit39.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CTextEdit39.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit39.Properties.Appearance.Options.UseBackColor = True
        Me.CTextEdit39.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit39.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit39.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit39.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit39.Size = New System.Drawing.Size(119, 23)
        Me.CTextEdit39.TabIndex = 2
        Me.CTextEdit39.Tag = "IFM_DAMAGE.DIANFU_AMOUNT"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(280, 57)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(67, 21)
        Me.Label47.TabIndex = 154
        Me.Label47.Text = "外协扣款"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.Lavender
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.CTextEdit18)
        Me.PanelControl1.Controls.Add(Me.Label25)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.Label10)
        Me.PanelControl1.Controls.Add(Me.edtamount)
        Me.PanelControl1.Controls.Add(Me.edtHuikAmount)
        Me.PanelControl1.Controls.Add(Me.Label5)
        Me.PanelControl1.Controls.Add(Me.edtZaAmount)
        Me.PanelControl1.Controls.Add(Me.Label3)
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(565, 97)
        Me.PanelControl1.TabIndex = 161
        '
        'CTextEdit18
        '
        Me.CTextEdit18.EnterMoveNextControl = True
        Me.CTextEdit18.Location = New System.Drawing.Point(396, 59)
        Me.CTextEdit18.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit18.Name = "CTextEdit18"
        Me.CTextEdit18.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit18.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit18.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit18.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit18.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit18.Size = New System.Drawing.Size(119, 23)
        Me.CTextEdit18.TabIndex = 255
        Me.CTextEdit18.Tag = "IFM_DAMAGE.SJ_DIAN"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(293, 60)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(95, 21)
        Me.Label25.TabIndex = 256
        Me.Label25.Text = "司机已垫付"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl4.LineColor = System.Drawing.Color.Gray
        Me.LabelControl4.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.LabelControl4.LineVisible = True
        Me.LabelControl4.Location = New System.Drawing.Point(21, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(494, 23)
        Me.LabelControl4.TabIndex = 254
        Me.LabelControl4.Text = "汇款和支出部分"
        '
        'edtHuikAmount
        '
        Me.edtHuikAmount.EnterMoveNextControl = True
        Me.edtHuikAmount.Location = New System.Drawing.Point(120, 32)
        Me.edtHuikAmount.Margin = New System.Windows.Forms.Padding(2)
        Me.edtHuikAmount.Name = "edtHuikAmount"
        Me.edtHuikAmount.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtHuikAmount.Properties.Appearance.Options.UseForeColor = True
        Me.edtHuikAmount.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtHuikAmount.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtHuikAmount.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtHuikAmount.Properties.ReadOnly = True
        Me.edtHuikAmount.Size = New System.Drawing.Size(119, 23)
        Me.edtHuikAmount.TabIndex = 233
        Me.edtHuikAmount.Tag = "IFM_DAMAGE.AMOUNT"
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(18, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 21)
        Me.Label5.TabIndex = 234
        Me.Label5.Text = "汇款总额"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtZaAmount
        '
        Me.edtZaAmount.EnterMoveNextControl = True
        Me.edtZaAmount.Location = New System.Drawing.Point(396, 32)
        Me.edtZaAmount.Margin = New System.Windows.Forms.Padding(2)
        Me.edtZaAmount.Name = "edtZaAmount"
        Me.edtZaAmount.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtZaAmount.Properties.Appearance.Options.UseForeColor = True
        Me.edtZaAmount.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtZaAmount.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtZaAmount.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtZaAmount.Properties.ReadOnly = True
        Me.edtZaAmount.Size = New System.Drawing.Size(119, 23)
        Me.edtZaAmount.TabIndex = 233
        Me.edtZaAmount.Tag = "IFM_DAMAGE.ZA_ALL"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(294, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 21)
        Me.Label3.TabIndex = 234
        Me.Label3.Text = "杂费支出"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.CButton17)
        Me.XtraTabPage6.Controls.Add(Me.CButton16)
        Me.XtraTabPage6.Controls.Add(Me.CButton3)
        Me.XtraTabPage6.Controls.Add(Me.grdHuikuan)
        Me.XtraTabPage6.Controls.Add(Me.CButton1)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(564, 310)
        Me.XtraTabPage6.Text = "汇款明细"
        '
        'CButton17
        '
        Me.CButton17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton17.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.CButton17.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.CButton17.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton17.Appearance.Options.UseBackColor = True
        Me.CButton17.Appearance.Options.UseBorderColor = True
        Me.CButton17.Appearance.Options.UseForeColor = True
        Me.CButton17.ButtonColor = TMS.GUI.Control.buttonColor.dark
        Me.CButton17.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton17.Location = New System.Drawing.Point(116, 243)
        Me.CButton17.Name = "CButton17"
        Me.CButton17.Size = New System.Drawing.Size(75, 23)
        Me.CButton17.TabIndex = 4
        Me.CButton17.Text = "撤销汇款"
        '
        'CButton16
        '
        Me.CButton16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton16.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.CButton16.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.CButton16.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton16.Appearance.Options.UseBackColor = True
        Me.CButton16.Appearance.Options.UseBorderColor = True
        Me.CButton16.Appearance.Options.UseForeColor = True
        Me.CButton16.ButtonColor = TMS.GUI.Control.buttonColor.purple
        Me.CButton16.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton16.Location = New System.Drawing.Point(15, 243)
        Me.CButton16.Name = "CButton16"
        Me.CButton16.Size = New System.Drawing.Size(95, 23)
        Me.CButton16.TabIndex = 3
        Me.CButton16.Text = "确认汇款"
        '
        'CButton3
        '
        Me.CButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CButton3.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton3.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton3.Appearance.Options.UseBackColor = True
        Me.CButton3.Appearance.Options.UseBorderColor = True
        Me.CButton3.Appearance.Options.UseForeColor = True
        Me.CButton3.ButtonColor = TMS.GUI.Control.buttonColor.origin
        Me.CButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton3.Location = New System.Drawing.Point(477, 243)
        Me.CButton3.Name = "CButton3"
        Me.CButton3.Size = New System.Drawing.Size(75, 23)
        Me.CButton3.TabIndex = 2
        Me.CButton3.Text = "删除汇款"
        '
        'grdHuikuan
        '
        Me.grdHuikuan.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdHuikuan.BizType = ""
        Me.grdHuikuan.CanExport = True
        Me.grdHuikuan.CanF1Copy = False
        Me.grdHuikuan.CanPrint = False
        Me.grdHuikuan.Location = New System.Drawing.Point(3, 11)
        Me.grdHuikuan.MainView = Me.GridView2
        Me.grdHuikuan.Name = "grdHuikuan"
        Me.grdHuikuan.QuickUpdateView = False
        Me.grdHuikuan.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.grdHuikuan.RowStyleField = ""
        Me.grdHuikuan.ShowOdd = True
        Me.grdHuikuan.ShowRowNumber = True
        Me.grdHuikuan.Size = New System.Drawing.Size(556, 211)
        Me.grdHuikuan.TabIndex = 0
        Me.grdHuikuan.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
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
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn12, Me.GridColumn13, Me.GridColumn15, Me.GridColumn21, Me.GridColumn22})
        Me.GridView2.GridControl = Me.grdHuikuan
        Me.GridView2.GroupRowHeight = 28
        Me.GridView2.IndicatorWidth = 40
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsPrint.AutoWidth = False
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.EnableAppearanceOddRow = True
        Me.GridView2.OptionsView.ShowFooter = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.RowHeight = 28
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "对方账户名"
        Me.GridColumn6.FieldName = "BANK_ACCOUNT"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 7
        Me.GridColumn6.Width = 84
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "对方账号"
        Me.GridColumn7.FieldName = "BANK_NO"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 1
        Me.GridColumn7.Width = 92
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "汇款金额"
        Me.GridColumn8.FieldName = "AMOUNT"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 3
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.Caption = "对方开户行"
        Me.GridColumn9.FieldName = "BANK_NAME"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 2
        Me.GridColumn9.Width = 96
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.Caption = "备注"
        Me.GridColumn10.FieldName = "REMARK"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 6
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.Caption = "录入人"
        Me.GridColumn12.FieldName = "CREATE_BY"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 4
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.Caption = "汇款日期"
        Me.GridColumn13.FieldName = "CREATE_DATE"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 5
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.Caption = "申请付款"
        Me.GridColumn15.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn15.FieldName = "B_APPLY"
        Me.GridColumn15.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 0
        Me.GridColumn15.Width = 63
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckEdit1.ValueChecked = CType(1, Decimal)
        Me.RepositoryItemCheckEdit1.ValueUnchecked = CType(0, Decimal)
        '
        'GridColumn21
        '
        Me.GridColumn21.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn21.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn21.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn21.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn21.Caption = "付款人"
        Me.GridColumn21.FieldName = "PAY_BY"
        Me.GridColumn21.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Right
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 9
        Me.GridColumn21.Width = 70
        '
        'GridColumn22
        '
        Me.GridColumn22.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn22.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn22.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn22.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn22.Caption = "付款日期"
        Me.GridColumn22.FieldName = "PAY_DATE"
        Me.GridColumn22.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Right
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.AllowEdit = False
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 8
        Me.GridColumn22.Width = 82
        '
        'CButton1
        '
        Me.CButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton1.Appearance.Options.UseBackColor = True
        Me.CButton1.Appearance.Options.UseBorderColor = True
        Me.CButton1.Appearance.Options.UseForeColor = True
        Me.CButton1.ButtonColor = TMS.GUI.Control.buttonColor.green
        Me.CButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton1.Location = New System.Drawing.Point(396, 243)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(75, 23)
        Me.CButton1.TabIndex = 1
        Me.CButton1.Text = "新增汇款"
        '
        'XtraTabPage8
        '
        Me.XtraTabPage8.Controls.Add(Me.CButton7)
        Me.XtraTabPage8.Controls.Add(Me.grdZa)
        Me.XtraTabPage8.Controls.Add(Me.CButton8)
        Me.XtraTabPage8.Name = "XtraTabPage8"
        Me.XtraTabPage8.Size = New System.Drawing.Size(564, 310)
        Me.XtraTabPage8.Text = "杂费登记"
        '
        'CButton7
        '
        Me.CButton7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CButton7.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton7.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton7.Appearance.Options.UseBackColor = True
        Me.CButton7.Appearance.Options.UseBorderColor = True
        Me.CButton7.Appearance.Options.UseForeColor = True
        Me.CButton7.ButtonColor = TMS.GUI.Control.buttonColor.origin
        Me.CButton7.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton7.Location = New System.Drawing.Point(476, 240)
        Me.CButton7.Name = "CButton7"
        Me.CButton7.Size = New System.Drawing.Size(75, 23)
        Me.CButton7.TabIndex = 5
        Me.CButton7.Text = "删除杂费"
        '
        'grdZa
        '
        Me.grdZa.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdZa.BizType = ""
        Me.grdZa.CanExport = True
        Me.grdZa.CanF1Copy = False
        Me.grdZa.CanPrint = False
        Me.grdZa.Location = New System.Drawing.Point(2, 8)
        Me.grdZa.MainView = Me.GridView3
        Me.grdZa.Name = "grdZa"
        Me.grdZa.QuickUpdateView = False
        Me.grdZa.RowStyleField = ""
        Me.grdZa.ShowOdd = True
        Me.grdZa.ShowRowNumber = True
        Me.grdZa.Size = New System.Drawing.Size(556, 211)
        Me.grdZa.TabIndex = 3
        Me.grdZa.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView3.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView3.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView3.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView3.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView3.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView3.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView3.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView3.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView3.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.GridView3.Appearance.Row.Options.UseFont = True
        Me.GridView3.Appearance.Row.Options.UseForeColor = True
        Me.GridView3.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView3.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn14, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20})
        Me.GridView3.GridControl = Me.grdZa
        Me.GridView3.GroupRowHeight = 28
        Me.GridView3.IndicatorWidth = 40
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsPrint.AutoWidth = False
        Me.GridView3.OptionsView.ColumnAutoWidth = False
        Me.GridView3.OptionsView.EnableAppearanceOddRow = True
        Me.GridView3.OptionsView.ShowFooter = True
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.RowHeight = 28
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.Caption = "收款方"
        Me.GridColumn14.FieldName = "PAY_FOR"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 0
        Me.GridColumn14.Width = 84
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn16.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn16.Caption = "金额"
        Me.GridColumn16.FieldName = "AMOUNT"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 3
        '
        'GridColumn17
        '
        Me.GridColumn17.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn17.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn17.Caption = "付款方式"
        Me.GridColumn17.FieldName = "PAY_TYPE"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 1
        Me.GridColumn17.Width = 96
        '
        'GridColumn18
        '
        Me.GridColumn18.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn18.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn18.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn18.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn18.Caption = "备注"
        Me.GridColumn18.FieldName = "REMARK"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 5
        Me.GridColumn18.Width = 95
        '
        'GridColumn19
        '
        Me.GridColumn19.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn19.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn19.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn19.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn19.Caption = "录入人"
        Me.GridColumn19.FieldName = "CREATE_BY"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 4
        '
        'GridColumn20
        '
        Me.GridColumn20.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn20.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn20.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn20.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn20.Caption = "付款日期"
        Me.GridColumn20.FieldName = "CREATE_DATE"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 2
        '
        'CButton8
        '
        Me.CButton8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CButton8.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CButton8.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CButton8.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton8.Appearance.Options.UseBackColor = True
        Me.CButton8.Appearance.Options.UseBorderColor = True
        Me.CButton8.Appearance.Options.UseForeColor = True
        Me.CButton8.ButtonColor = TMS.GUI.Control.buttonColor.green
        Me.CButton8.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton8.Location = New System.Drawing.Point(383, 240)
        Me.CButton8.Name = "CButton8"
        Me.CButton8.Size = New System.Drawing.Size(75, 23)
        Me.CButton8.TabIndex = 4
        Me.CButton8.Text = "新增杂费"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(5, 87)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(575, 258)
        Me.XtraTabControl1.TabIndex = 232
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage7, Me.pageOther})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.CTextEdit26)
        Me.XtraTabPage1.Controls.Add(Me.Label39)
        Me.XtraTabPage1.Controls.Add(Me.CButton2)
        Me.XtraTabPage1.Controls.Add(Me.CTextEdit5)
        Me.XtraTabPage1.Controls.Add(Me.CTextEdit20)
        Me.XtraTabPage1.Controls.Add(Me.Label24)
        Me.XtraTabPage1.Controls.Add(Me.Label19)
        Me.XtraTabPage1.Controls.Add(Me.CTextEdit1)
        Me.XtraTabPage1.Controls.Add(Me.Label15)
        Me.XtraTabPage1.Controls.Add(Me.edtMeters)
        Me.XtraTabPage1.Controls.Add(Me.Label12)
        Me.XtraTabPage1.Controls.Add(Me.CTextEdit2)
        Me.XtraTabPage1.Controls.Add(Me.Label17)
        Me.XtraTabPage1.Controls.Add(Me.CTextEdit6)
        Me.XtraTabPage1.Controls.Add(Me.Label6)
        Me.XtraTabPage1.Controls.Add(Me.CTextEdit25)
        Me.XtraTabPage1.Controls.Add(Me.Label38)
        Me.XtraTabPage1.Controls.Add(Me.CTextEdit23)
        Me.XtraTabPage1.Controls.Add(Me.Label36)
        Me.XtraTabPage1.Controls.Add(Me.CTextEdit11)
        Me.XtraTabPage1.Controls.Add(Me.Label2)
        Me.XtraTabPage1.Controls.Add(Me.CTextEdit24)
        Me.XtraTabPage1.Controls.Add(Me.Label37)
        Me.XtraTabPage1.Controls.Add(Me.edtTruck)
        Me.XtraTabPage1.Controls.Add(Me.Label9)
        Me.XtraTabPage1.Controls.Add(Me.edtCF)
    End Sub

End Class
