<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTax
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
        Me.grvList = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.edtDate = New DevExpress.XtraEditors.DateEdit()
        Me.chkTo = New DevExpress.XtraEditors.CheckEdit()
        Me.edtDateTo = New DevExpress.XtraEditors.DateEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkTaxDate = New DevExpress.XtraEditors.CheckEdit()
        Me.edtTaxDateTo = New DevExpress.XtraEditors.DateEdit()
        Me.edtTaxDate = New DevExpress.XtraEditors.DateEdit()
        Me.CSearchButton1 = New TMS.GUI.Control.CSearchButton()
        Me.btnTax = New TMS.GUI.Control.CButton()
        Me.edtTaxTitle = New TMS.GUI.Control.CTextEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CResetButton1 = New TMS.GUI.Control.CResetButton()
        Me.edtTaxNo = New TMS.GUI.Control.CTextEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnRevoke = New TMS.GUI.Control.CButton()
        Me.CApproveButton1 = New TMS.GUI.Control.CApproveButton()
        Me.btnCancelApprove = New TMS.GUI.Control.CButton()
        Me.btnDel = New TMS.GUI.Control.CButton()
        Me.edtTaxName = New TMS.GUI.Control.CTextEdit()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.edtRemark = New TMS.GUI.Control.CTextEdit()
        Me.edtRemoke = New TMS.GUI.Control.CComboBoxEdit()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.edtCheckStatus = New TMS.GUI.Control.CComboBoxEdit()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.edtCustomerCode = New QUANEREL.Common.CButtonEditSelectAccounts()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.edtCustomerName = New TMS.GUI.Control.CTextEdit()
        Me.lblClear = New System.Windows.Forms.Label()
        Me.lblCQ = New System.Windows.Forms.Label()
        Me.CButton1 = New TMS.GUI.Control.CButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.edtHexiao = New TMS.GUI.Control.CComboBoxEdit()
        Me.edtDzNo = New TMS.GUI.Control.CTextEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.edtInvoiceDetail = New TMS.GUI.Control.CTextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.edtOwner = New TMS.GUI.Control.CComboBoxEdit()
        Me.pnl.SuspendLayout()
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDateTo.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDateTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTaxDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTaxDateTo.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTaxDateTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTaxDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTaxDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTaxTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTaxNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTaxName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtRemoke.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCheckStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCustomerCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCustomerName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtHexiao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDzNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtInvoiceDetail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtOwner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnl
        '
        Me.pnl.Appearance.BackColor = System.Drawing.Color.White
        Me.pnl.Appearance.Options.UseBackColor = True
        Me.pnl.Controls.Add(Me.edtOwner)
        Me.pnl.Controls.Add(Me.Label6)
        Me.pnl.Controls.Add(Me.edtInvoiceDetail)
        Me.pnl.Controls.Add(Me.Label5)
        Me.pnl.Controls.Add(Me.edtDzNo)
        Me.pnl.Controls.Add(Me.Label4)
        Me.pnl.Controls.Add(Me.CButton1)
        Me.pnl.Controls.Add(Me.lblCQ)
        Me.pnl.Controls.Add(Me.lblClear)
        Me.pnl.Controls.Add(Me.edtCustomerCode)
        Me.pnl.Controls.Add(Me.Label17)
        Me.pnl.Controls.Add(Me.edtCustomerName)
        Me.pnl.Controls.Add(Me.edtHexiao)
        Me.pnl.Controls.Add(Me.Label2)
        Me.pnl.Controls.Add(Me.edtCheckStatus)
        Me.pnl.Controls.Add(Me.Label16)
        Me.pnl.Controls.Add(Me.edtRemoke)
        Me.pnl.Controls.Add(Me.Label15)
        Me.pnl.Controls.Add(Me.edtDate)
        Me.pnl.Controls.Add(Me.edtTaxName)
        Me.pnl.Controls.Add(Me.Label13)
        Me.pnl.Controls.Add(Me.btnDel)
        Me.pnl.Controls.Add(Me.btnCancelApprove)
        Me.pnl.Controls.Add(Me.CApproveButton1)
        Me.pnl.Controls.Add(Me.btnRevoke)
        Me.pnl.Controls.Add(Me.edtTaxNo)
        Me.pnl.Controls.Add(Me.Label12)
        Me.pnl.Controls.Add(Me.CResetButton1)
        Me.pnl.Controls.Add(Me.edtRemark)
        Me.pnl.Controls.Add(Me.Label14)
        Me.pnl.Controls.Add(Me.edtTaxTitle)
        Me.pnl.Controls.Add(Me.Label7)
        Me.pnl.Controls.Add(Me.btnTax)
        Me.pnl.Controls.Add(Me.CSearchButton1)
        Me.pnl.Controls.Add(Me.Label3)
        Me.pnl.Controls.Add(Me.chkTaxDate)
        Me.pnl.Controls.Add(Me.edtTaxDateTo)
        Me.pnl.Controls.Add(Me.edtTaxDate)
        Me.pnl.Controls.Add(Me.Label1)
        Me.pnl.Controls.Add(Me.chkTo)
        Me.pnl.Controls.Add(Me.edtDateTo)
        Me.pnl.Controls.Add(Me.grdList)
        Me.pnl.Size = New System.Drawing.Size(1204, 721)
        '
        'grdList
        '
        Me.grdList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdList.BizType = "客户结算管理"
        Me.grdList.CanExport = True
        Me.grdList.CanF1Copy = False
        Me.grdList.CanPrint = False
        Me.grdList.Location = New System.Drawing.Point(20, 234)
        Me.grdList.MainView = Me.grvList
        Me.grdList.Name = "grdList"
        Me.grdList.QuickUpdateView = False
        Me.grdList.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemComboBox1, Me.RepositoryItemMemoExEdit1})
        Me.grdList.RowStyleField = ""
        Me.grdList.ShowOdd = True
        Me.grdList.ShowRowNumber = True
        Me.grdList.Size = New System.Drawing.Size(1160, 443)
        Me.grdList.TabIndex = 15
        Me.grdList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvList})
        '
        'grvList
        '
        Me.grvList.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvList.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grvList.Appearance.FocusedRow.Options.UseBackColor = True
        Me.grvList.Appearance.FocusedRow.Options.UseFont = True
        Me.grvList.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvList.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.grvList.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvList.Appearance.OddRow.Options.UseBackColor = True
        Me.grvList.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grvList.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.grvList.Appearance.Row.Options.UseFont = True
        Me.grvList.Appearance.Row.Options.UseForeColor = True
        Me.grvList.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvList.Appearance.SelectedRow.Options.UseBackColor = True
        Me.grvList.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.grvList.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn15, Me.GridColumn14, Me.GridColumn19, Me.GridColumn1, Me.GridColumn9, Me.GridColumn2, Me.GridColumn3, Me.GridColumn23, Me.GridColumn20, Me.GridColumn4, Me.GridColumn13, Me.GridColumn12, Me.GridColumn11, Me.GridColumn10, Me.GridColumn7, Me.GridColumn21, Me.GridColumn8, Me.GridColumn5, Me.GridColumn18, Me.GridColumn17, Me.GridColumn6, Me.GridColumn16, Me.GridColumn22, Me.GridColumn24})
        Me.grvList.GridControl = Me.grdList
        Me.grvList.GroupRowHeight = 28
        Me.grvList.IndicatorWidth = 40
        Me.grvList.Name = "grvList"
        Me.grvList.OptionsBehavior.Editable = False
        Me.grvList.OptionsPrint.AutoWidth = False
        Me.grvList.OptionsView.ColumnAutoWidth = False
        Me.grvList.OptionsView.EnableAppearanceOddRow = True
        Me.grvList.OptionsView.ShowFooter = True
        Me.grvList.OptionsView.ShowGroupPanel = False
        Me.grvList.RowHeight = 28
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.Caption = "审核"
        Me.GridColumn15.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn15.FieldName = "B_CHECK"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 0
        Me.GridColumn15.Width = 38
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Inactive
        Me.RepositoryItemCheckEdit1.ValueChecked = CType(1, Decimal)
        Me.RepositoryItemCheckEdit1.ValueUnchecked = CType(0, Decimal)
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.Caption = "作废"
        Me.GridColumn14.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn14.FieldName = "B_REVOKE"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 1
        Me.GridColumn14.Width = 37
        '
        'GridColumn19
        '
        Me.GridColumn19.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn19.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn19.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn19.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn19.Caption = "附件"
        Me.GridColumn19.FieldName = "FJ"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 2
        Me.GridColumn19.Width = 40
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "发票号码"
        Me.GridColumn1.FieldName = "TAX_NO"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count)})
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 3
        Me.GridColumn1.Width = 103
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.Caption = "发票名称"
        Me.GridColumn9.FieldName = "TAX_NAME"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 4
        Me.GridColumn9.Width = 119
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "开票日期"
        Me.GridColumn2.FieldName = "INVOICE_DATE"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 6
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "开票抬头"
        Me.GridColumn3.FieldName = "TITLE"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 8
        Me.GridColumn3.Width = 118
        '
        'GridColumn23
        '
        Me.GridColumn23.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn23.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn23.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn23.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn23.Caption = "结算单位名称"
        Me.GridColumn23.FieldName = "CUSTOMER_NAME"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 5
        Me.GridColumn23.Width = 120
        '
        'GridColumn20
        '
        Me.GridColumn20.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn20.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn20.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn20.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn20.Caption = "上游结算单号"
        Me.GridColumn20.FieldName = "INVOICE_NO"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 7
        Me.GridColumn20.Width = 103
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "发票总金额"
        Me.GridColumn4.FieldName = "AMOUNT"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 10
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.Caption = "原始金额"
        Me.GridColumn13.FieldName = "AMOUNT_ORI"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 11
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.Caption = "调整金额"
        Me.GridColumn12.FieldName = "BALANCE"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 12
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.Caption = "已核销金额"
        Me.GridColumn11.FieldName = "CLEAR_AMOUNT"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 13
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.Caption = "未核销金额"
        Me.GridColumn10.FieldName = "NO_CLEAR_AMOUNT"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 14
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "核销状态"
        Me.GridColumn7.FieldName = "CLEAR_STATUS"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 15
        '
        'GridColumn21
        '
        Me.GridColumn21.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn21.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn21.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn21.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn21.Caption = "台数"
        Me.GridColumn21.FieldName = "CAR_NUM"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 9
        Me.GridColumn21.Width = 59
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "备注"
        Me.GridColumn8.FieldName = "REMARK"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 21
        Me.GridColumn8.Width = 185
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "开票人"
        Me.GridColumn5.FieldName = "CREATE_BY"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 19
        '
        'GridColumn18
        '
        Me.GridColumn18.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn18.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn18.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn18.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn18.Caption = "核销人"
        Me.GridColumn18.FieldName = "CLEAR_BY"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 16
        '
        'GridColumn17
        '
        Me.GridColumn17.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn17.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn17.Caption = "未核销备注"
        Me.GridColumn17.FieldName = "BALANCE_REMARK"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 17
        Me.GridColumn17.Width = 106
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "创建时间"
        Me.GridColumn6.FieldName = "CREATE_DATE"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 20
        Me.GridColumn6.Width = 91
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn16.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn16.Caption = "预计到账时间"
        Me.GridColumn16.FieldName = "PRE_DATE"
        Me.GridColumn16.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Right
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 23
        Me.GridColumn16.Width = 90
        '
        'GridColumn22
        '
        Me.GridColumn22.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn22.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn22.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn22.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn22.Caption = "发票清单"
        Me.GridColumn22.FieldName = "INVOICE_DETAIL"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 22
        '
        'GridColumn24
        '
        Me.GridColumn24.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn24.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn24.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn24.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn24.Caption = "开票主体"
        Me.GridColumn24.FieldName = "OWNER"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 18
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Items.AddRange(New Object() {"客户", "我司"})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'RepositoryItemMemoExEdit1
        '
        Me.RepositoryItemMemoExEdit1.AutoHeight = False
        Me.RepositoryItemMemoExEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        Me.RepositoryItemMemoExEdit1.ShowIcon = False
        '
        'edtDate
        '
        Me.edtDate.EditValue = Nothing
        Me.edtDate.Location = New System.Drawing.Point(123, 98)
        Me.edtDate.Name = "edtDate"
        Me.edtDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtDate.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.edtDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtDate.Properties.EditFormat.FormatString = "yyyy-MM"
        Me.edtDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtDate.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.edtDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtDate.Size = New System.Drawing.Size(100, 21)
        Me.edtDate.TabIndex = 33
        '
        'chkTo
        '
        Me.chkTo.Location = New System.Drawing.Point(229, 100)
        Me.chkTo.Name = "chkTo"
        Me.chkTo.Properties.Caption = "到"
        Me.chkTo.Size = New System.Drawing.Size(37, 19)
        Me.chkTo.TabIndex = 39
        '
        'edtDateTo
        '
        Me.edtDateTo.EditValue = Nothing
        Me.edtDateTo.Enabled = False
        Me.edtDateTo.Location = New System.Drawing.Point(272, 98)
        Me.edtDateTo.Name = "edtDateTo"
        Me.edtDateTo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtDateTo.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.edtDateTo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtDateTo.Properties.EditFormat.FormatString = "yyyy-MM"
        Me.edtDateTo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtDateTo.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.edtDateTo.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtDateTo.Size = New System.Drawing.Size(100, 21)
        Me.edtDateTo.TabIndex = 38
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(32, 98)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 21)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "发票创建时间"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(32, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 21)
        Me.Label3.TabIndex = 46
        Me.Label3.Text = "开票时间"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkTaxDate
        '
        Me.chkTaxDate.Location = New System.Drawing.Point(229, 73)
        Me.chkTaxDate.Name = "chkTaxDate"
        Me.chkTaxDate.Properties.Caption = "到"
        Me.chkTaxDate.Size = New System.Drawing.Size(37, 19)
        Me.chkTaxDate.TabIndex = 45
        '
        'edtTaxDateTo
        '
        Me.edtTaxDateTo.EditValue = Nothing
        Me.edtTaxDateTo.Enabled = False
        Me.edtTaxDateTo.Location = New System.Drawing.Point(272, 71)
        Me.edtTaxDateTo.Name = "edtTaxDateTo"
        Me.edtTaxDateTo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtTaxDateTo.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.edtTaxDateTo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtTaxDateTo.Properties.EditFormat.FormatString = "yyyy-MM"
        Me.edtTaxDateTo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtTaxDateTo.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.edtTaxDateTo.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtTaxDateTo.Size = New System.Drawing.Size(100, 21)
        Me.edtTaxDateTo.TabIndex = 44
        '
        'edtTaxDate
        '
        Me.edtTaxDate.EditValue = Nothing
        Me.edtTaxDate.Location = New System.Drawing.Point(123, 71)
        Me.edtTaxDate.Name = "edtTaxDate"
        Me.edtTaxDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtTaxDate.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.edtTaxDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtTaxDate.Properties.EditFormat.FormatString = "yyyy-MM"
        Me.edtTaxDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtTaxDate.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.edtTaxDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtTaxDate.Size = New System.Drawing.Size(100, 21)
        Me.edtTaxDate.TabIndex = 43
        '
        'CSearchButton1
        '
        Me.CSearchButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CSearchButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSearchButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSearchButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSearchButton1.Appearance.Options.UseBackColor = True
        Me.CSearchButton1.Appearance.Options.UseBorderColor = True
        Me.CSearchButton1.Appearance.Options.UseForeColor = True
        Me.CSearchButton1.ButtonColor = TMS.GUI.Control.buttonColor.minute
        Me.CSearchButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CSearchButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSearchButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.CSearchButton1.Location = New System.Drawing.Point(1007, 189)
        Me.CSearchButton1.Name = "CSearchButton1"
        Me.CSearchButton1.Size = New System.Drawing.Size(80, 30)
        Me.CSearchButton1.TabIndex = 49
        Me.CSearchButton1.Text = "检索(&F)"
        '
        'btnTax
        '
        Me.btnTax.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.btnTax.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.btnTax.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnTax.Appearance.Options.UseBackColor = True
        Me.btnTax.Appearance.Options.UseBorderColor = True
        Me.btnTax.Appearance.Options.UseForeColor = True
        Me.btnTax.ButtonColor = TMS.GUI.Control.buttonColor.seconds
        Me.btnTax.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnTax.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTax.Location = New System.Drawing.Point(35, 23)
        Me.btnTax.Name = "btnTax"
        Me.btnTax.Size = New System.Drawing.Size(75, 30)
        Me.btnTax.TabIndex = 50
        Me.btnTax.Text = "新建发票"
        '
        'edtTaxTitle
        '
        Me.edtTaxTitle.EnterMoveNextControl = True
        Me.edtTaxTitle.Location = New System.Drawing.Point(123, 125)
        Me.edtTaxTitle.Name = "edtTaxTitle"
        Me.edtTaxTitle.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtTaxTitle.Properties.Appearance.Options.UseForeColor = True
        Me.edtTaxTitle.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtTaxTitle.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtTaxTitle.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtTaxTitle.Size = New System.Drawing.Size(249, 23)
        Me.edtTaxTitle.TabIndex = 54
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(32, 125)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 21)
        Me.Label7.TabIndex = 53
        Me.Label7.Text = "开票抬头 ≈"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CResetButton1
        '
        Me.CResetButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CResetButton1.Appearance.BackColor = System.Drawing.Color.White
        Me.CResetButton1.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CResetButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CResetButton1.Appearance.Options.UseBackColor = True
        Me.CResetButton1.Appearance.Options.UseBorderColor = True
        Me.CResetButton1.Appearance.Options.UseForeColor = True
        Me.CResetButton1.ButtonColor = TMS.GUI.Control.buttonColor.hours
        Me.CResetButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CResetButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CResetButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.CResetButton1.Location = New System.Drawing.Point(1093, 189)
        Me.CResetButton1.Name = "CResetButton1"
        Me.CResetButton1.Size = New System.Drawing.Size(80, 30)
        Me.CResetButton1.TabIndex = 61
        Me.CResetButton1.Text = "重置(&C)"
        '
        'edtTaxNo
        '
        Me.edtTaxNo.EnterMoveNextControl = True
        Me.edtTaxNo.Location = New System.Drawing.Point(483, 71)
        Me.edtTaxNo.Name = "edtTaxNo"
        Me.edtTaxNo.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtTaxNo.Properties.Appearance.Options.UseForeColor = True
        Me.edtTaxNo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtTaxNo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtTaxNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtTaxNo.Size = New System.Drawing.Size(120, 23)
        Me.edtTaxNo.TabIndex = 63
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(382, 72)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 21)
        Me.Label12.TabIndex = 62
        Me.Label12.Text = "发票号码"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRevoke
        '
        Me.btnRevoke.Appearance.BackColor = System.Drawing.Color.White
        Me.btnRevoke.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnRevoke.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnRevoke.Appearance.Options.UseBackColor = True
        Me.btnRevoke.Appearance.Options.UseBorderColor = True
        Me.btnRevoke.Appearance.Options.UseForeColor = True
        Me.btnRevoke.ButtonColor = TMS.GUI.Control.buttonColor.hours
        Me.btnRevoke.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnRevoke.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRevoke.Location = New System.Drawing.Point(283, 23)
        Me.btnRevoke.Name = "btnRevoke"
        Me.btnRevoke.Size = New System.Drawing.Size(75, 30)
        Me.btnRevoke.TabIndex = 64
        Me.btnRevoke.Text = "作废发票"
        '
        'CApproveButton1
        '
        Me.CApproveButton1.Appearance.BackColor = System.Drawing.Color.White
        Me.CApproveButton1.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CApproveButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CApproveButton1.Appearance.Options.UseBackColor = True
        Me.CApproveButton1.Appearance.Options.UseBorderColor = True
        Me.CApproveButton1.Appearance.Options.UseForeColor = True
        Me.CApproveButton1.ButtonColor = TMS.GUI.Control.buttonColor.hours
        Me.CApproveButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CApproveButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CApproveButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.CApproveButton1.Location = New System.Drawing.Point(116, 23)
        Me.CApproveButton1.Name = "CApproveButton1"
        Me.CApproveButton1.Size = New System.Drawing.Size(80, 30)
        Me.CApproveButton1.TabIndex = 65
        Me.CApproveButton1.Text = "审核"
        '
        'btnCancelApprove
        '
        Me.btnCancelApprove.Appearance.BackColor = System.Drawing.Color.White
        Me.btnCancelApprove.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnCancelApprove.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCancelApprove.Appearance.Options.UseBackColor = True
        Me.btnCancelApprove.Appearance.Options.UseBorderColor = True
        Me.btnCancelApprove.Appearance.Options.UseForeColor = True
        Me.btnCancelApprove.ButtonColor = TMS.GUI.Control.buttonColor.hours
        Me.btnCancelApprove.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCancelApprove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCancelApprove.Location = New System.Drawing.Point(202, 23)
        Me.btnCancelApprove.Name = "btnCancelApprove"
        Me.btnCancelApprove.Size = New System.Drawing.Size(75, 30)
        Me.btnCancelApprove.TabIndex = 66
        Me.btnCancelApprove.Text = "取消审核"
        '
        'btnDel
        '
        Me.btnDel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnDel.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.btnDel.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnDel.Appearance.Options.UseBackColor = True
        Me.btnDel.Appearance.Options.UseBorderColor = True
        Me.btnDel.Appearance.Options.UseForeColor = True
        Me.btnDel.ButtonColor = TMS.GUI.Control.buttonColor.none
        Me.btnDel.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnDel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDel.Location = New System.Drawing.Point(364, 23)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(75, 30)
        Me.btnDel.TabIndex = 67
        Me.btnDel.Text = "删除发票"
        '
        'edtTaxName
        '
        Me.edtTaxName.EnterMoveNextControl = True
        Me.edtTaxName.Location = New System.Drawing.Point(483, 98)
        Me.edtTaxName.Name = "edtTaxName"
        Me.edtTaxName.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtTaxName.Properties.Appearance.Options.UseForeColor = True
        Me.edtTaxName.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtTaxName.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtTaxName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtTaxName.Size = New System.Drawing.Size(120, 23)
        Me.edtTaxName.TabIndex = 69
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(382, 98)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 21)
        Me.Label13.TabIndex = 68
        Me.Label13.Text = "发票名称"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(32, 152)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 21)
        Me.Label14.TabIndex = 53
        Me.Label14.Text = "备注 ≈"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtRemark
        '
        Me.edtRemark.EnterMoveNextControl = True
        Me.edtRemark.Location = New System.Drawing.Point(123, 152)
        Me.edtRemark.Name = "edtRemark"
        Me.edtRemark.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtRemark.Properties.Appearance.Options.UseForeColor = True
        Me.edtRemark.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtRemark.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtRemark.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtRemark.Size = New System.Drawing.Size(249, 23)
        Me.edtRemark.TabIndex = 54
        '
        'edtRemoke
        '
        Me.edtRemoke.EditValue = "未作废"
        Me.edtRemoke.EnterMoveNextControl = True
        Me.edtRemoke.Location = New System.Drawing.Point(719, 71)
        Me.edtRemoke.Name = "edtRemoke"
        Me.edtRemoke.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtRemoke.Properties.Appearance.Options.UseForeColor = True
        Me.edtRemoke.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtRemoke.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtRemoke.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtRemoke.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtRemoke.Properties.Items.AddRange(New Object() {"未作废", "已作废", "全部"})
        Me.edtRemoke.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.edtRemoke.Size = New System.Drawing.Size(120, 23)
        Me.edtRemoke.TabIndex = 73
        Me.edtRemoke.TypeCode = ""
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(618, 71)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 21)
        Me.Label15.TabIndex = 72
        Me.Label15.Text = "作废状态"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtCheckStatus
        '
        Me.edtCheckStatus.EditValue = "全部"
        Me.edtCheckStatus.EnterMoveNextControl = True
        Me.edtCheckStatus.Location = New System.Drawing.Point(719, 98)
        Me.edtCheckStatus.Name = "edtCheckStatus"
        Me.edtCheckStatus.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtCheckStatus.Properties.Appearance.Options.UseForeColor = True
        Me.edtCheckStatus.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtCheckStatus.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtCheckStatus.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtCheckStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtCheckStatus.Properties.Items.AddRange(New Object() {"全部", "已审核", "未审核"})
        Me.edtCheckStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.edtCheckStatus.Size = New System.Drawing.Size(120, 23)
        Me.edtCheckStatus.TabIndex = 75
        Me.edtCheckStatus.TypeCode = ""
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(618, 99)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(85, 21)
        Me.Label16.TabIndex = 74
        Me.Label16.Text = "审核状态"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtCustomerCode
        '
        Me.edtCustomerCode.LimitStr = " and CUSTOMER=1"
        Me.edtCustomerCode.Location = New System.Drawing.Point(483, 153)
        Me.edtCustomerCode.MapControlName = "edtCustomerName"
        Me.edtCustomerCode.Name = "edtCustomerCode"
        Me.edtCustomerCode.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtCustomerCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtCustomerCode.Size = New System.Drawing.Size(120, 23)
        Me.edtCustomerCode.TabIndex = 91
        Me.edtCustomerCode.Tag = "ACC_TAX_INVOICE.CUSTOMER_CODE"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(382, 154)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(98, 21)
        Me.Label17.TabIndex = 90
        Me.Label17.Text = "结算单位名称"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtCustomerName
        '
        Me.edtCustomerName.EnterMoveNextControl = True
        Me.edtCustomerName.Location = New System.Drawing.Point(609, 152)
        Me.edtCustomerName.Name = "edtCustomerName"
        Me.edtCustomerName.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtCustomerName.Properties.Appearance.Options.UseForeColor = True
        Me.edtCustomerName.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtCustomerName.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtCustomerName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtCustomerName.Properties.ReadOnly = True
        Me.edtCustomerName.Size = New System.Drawing.Size(230, 23)
        Me.edtCustomerName.TabIndex = 89
        Me.edtCustomerName.Tag = "ACC_TAX_INVOICE.CUSTOMER_NAME"
        '
        'lblClear
        '
        Me.lblClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblClear.BackColor = System.Drawing.Color.LightBlue
        Me.lblClear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblClear.Location = New System.Drawing.Point(1095, 684)
        Me.lblClear.Name = "lblClear"
        Me.lblClear.Size = New System.Drawing.Size(85, 26)
        Me.lblClear.TabIndex = 92
        Me.lblClear.Text = "全部核销"
        Me.lblClear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCQ
        '
        Me.lblCQ.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCQ.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblCQ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCQ.Location = New System.Drawing.Point(1007, 684)
        Me.lblCQ.Name = "lblCQ"
        Me.lblCQ.Size = New System.Drawing.Size(85, 26)
        Me.lblCQ.TabIndex = 93
        Me.lblCQ.Text = "超期到账"
        Me.lblCQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CButton1
        '
        Me.CButton1.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton1.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton1.Appearance.Options.UseBackColor = True
        Me.CButton1.Appearance.Options.UseBorderColor = True
        Me.CButton1.Appearance.Options.UseForeColor = True
        Me.CButton1.ButtonColor = TMS.GUI.Control.buttonColor.hours
        Me.CButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton1.Location = New System.Drawing.Point(445, 23)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(98, 30)
        Me.CButton1.TabIndex = 94
        Me.CButton1.Text = "刷新核销状态"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(618, 125)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 21)
        Me.Label2.TabIndex = 74
        Me.Label2.Text = "核销状态"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtHexiao
        '
        Me.edtHexiao.EditValue = "全部"
        Me.edtHexiao.EnterMoveNextControl = True
        Me.edtHexiao.Location = New System.Drawing.Point(719, 124)
        Me.edtHexiao.Name = "edtHexiao"
        Me.edtHexiao.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtHexiao.Properties.Appearance.Options.UseForeColor = True
        Me.edtHexiao.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtHexiao.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtHexiao.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtHexiao.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtHexiao.Properties.Items.AddRange(New Object() {"全部", "未核销", "全部核销"})
        Me.edtHexiao.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.edtHexiao.Size = New System.Drawing.Size(120, 23)
        Me.edtHexiao.TabIndex = 75
        Me.edtHexiao.TypeCode = ""
        '
        'edtDzNo
        '
        Me.edtDzNo.EnterMoveNextControl = True
        Me.edtDzNo.Location = New System.Drawing.Point(483, 125)
        Me.edtDzNo.Name = "edtDzNo"
        Me.edtDzNo.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtDzNo.Properties.Appearance.Options.UseForeColor = True
        Me.edtDzNo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtDzNo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtDzNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtDzNo.Size = New System.Drawing.Size(120, 23)
        Me.edtDzNo.TabIndex = 96
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(382, 125)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 21)
        Me.Label4.TabIndex = 95
        Me.Label4.Text = "结算单号"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtInvoiceDetail
        '
        Me.edtInvoiceDetail.EnterMoveNextControl = True
        Me.edtInvoiceDetail.Location = New System.Drawing.Point(123, 181)
        Me.edtInvoiceDetail.Name = "edtInvoiceDetail"
        Me.edtInvoiceDetail.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtInvoiceDetail.Properties.Appearance.Options.UseForeColor = True
        Me.edtInvoiceDetail.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtInvoiceDetail.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtInvoiceDetail.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtInvoiceDetail.Size = New System.Drawing.Size(249, 23)
        Me.edtInvoiceDetail.TabIndex = 98
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(32, 181)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 21)
        Me.Label5.TabIndex = 97
        Me.Label5.Text = "发票清单 ≈"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(382, 182)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 21)
        Me.Label6.TabIndex = 99
        Me.Label6.Text = "开票主体"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtOwner
        '
        Me.edtOwner.EditValue = ""
        Me.edtOwner.EnterMoveNextControl = True
        Me.edtOwner.Location = New System.Drawing.Point(483, 181)
        Me.edtOwner.Name = "edtOwner"
        Me.edtOwner.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtOwner.Properties.Appearance.Options.UseForeColor = True
        Me.edtOwner.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtOwner.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtOwner.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtOwner.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtOwner.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.edtOwner.Size = New System.Drawing.Size(120, 23)
        Me.edtOwner.TabIndex = 100
        Me.edtOwner.TypeCode = "20003"
        '
        'ucTax
        '
        Me.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.LookAndFeel.SkinName = "London Liquid Sky"
        Me.Name = "ucTax"
        Me.Size = New System.Drawing.Size(1204, 721)
        Me.pnl.ResumeLayout(False)
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDateTo.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDateTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTaxDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTaxDateTo.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTaxDateTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTaxDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTaxDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTaxTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTaxNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTaxName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtRemoke.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCheckStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCustomerCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCustomerName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtHexiao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDzNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtInvoiceDetail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtOwner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grdList As TMS.GUI.Control.CGridControl
    Friend WithEvents grvList As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents edtDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents chkTo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents edtDateTo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkTaxDate As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents edtTaxDateTo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents edtTaxDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents CSearchButton1 As TMS.GUI.Control.CSearchButton
    Friend WithEvents btnTax As TMS.GUI.Control.CButton
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents edtTaxTitle As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CResetButton1 As TMS.GUI.Control.CResetButton
    Friend WithEvents btnCancelApprove As TMS.GUI.Control.CButton
    Friend WithEvents CApproveButton1 As TMS.GUI.Control.CApproveButton
    Friend WithEvents btnRevoke As TMS.GUI.Control.CButton
    Friend WithEvents edtTaxNo As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnDel As TMS.GUI.Control.CButton
    Friend WithEvents edtTaxName As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents edtRemark As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents edtCheckStatus As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents edtRemoke As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents edtCustomerCode As QUANEREL.Common.CButtonEditSelectAccounts
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents edtCustomerName As TMS.GUI.Control.CTextEdit
    Friend WithEvents lblClear As System.Windows.Forms.Label
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblCQ As System.Windows.Forms.Label
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CButton1 As TMS.GUI.Control.CButton
    Friend WithEvents edtHexiao As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents edtDzNo As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents edtInvoiceDetail As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents edtOwner As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn

End Class
