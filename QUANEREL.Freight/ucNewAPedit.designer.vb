Partial Class ucNewAPedit
    Inherits TMS.GUI.Control.CUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.grdData = New TMS.GUI.Control.CGridControl(Me.components)
        Me.grvData = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.grdSupplier = New TMS.GUI.Control.CGridControl(Me.components)
        Me.grvSupplier = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.CTextEdit1 = New TMS.GUI.Control.CTextEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnNewSupplier = New TMS.GUI.Control.CButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.CTextEdit3 = New TMS.GUI.Control.CTextEdit
        Me.CDateEdit1 = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.CDateEdit2 = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnDelSUpplier = New TMS.GUI.Control.CButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.CTextEdit4 = New TMS.GUI.Control.CTextEdit
        Me.CComboBoxEdit1 = New TMS.GUI.Control.CComboBoxEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.CTextEdit2 = New TMS.GUI.Control.CTextEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.CTextEdit5 = New TMS.GUI.Control.CTextEdit
        Me.btnExcel = New TMS.GUI.Control.CButton
        Me.btnAddrow = New TMS.GUI.Control.CButton
        Me.btnDelrow = New TMS.GUI.Control.CButton
        Me.btnSave = New TMS.GUI.Control.CSaveButton
        Me.btnCheck = New TMS.GUI.Control.CButton
        Me.btnUncheck = New TMS.GUI.Control.CButton
        Me.btnPolset1 = New TMS.GUI.Control.CButton
        Me.Label9 = New System.Windows.Forms.Label
        Me.btnPolset2 = New TMS.GUI.Control.CButton
        Me.btndelSet2 = New TMS.GUI.Control.CButton
        Me.Label10 = New System.Windows.Forms.Label
        Me.btndelset1 = New TMS.GUI.Control.CButton
        Me.Label11 = New System.Windows.Forms.Label
        Me.CTextEdit6 = New TMS.GUI.Control.CTextEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.btnGenAR = New TMS.GUI.Control.CButton
        Me.btnGenAP = New TMS.GUI.Control.CButton
        Me.CButton1 = New TMS.GUI.Control.CButton
        Me.CButton2 = New TMS.GUI.Control.CButton
        Me.CButton3 = New TMS.GUI.Control.CButton
        Me.CButton4 = New TMS.GUI.Control.CButton
        Me.pnl.SuspendLayout()
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdSupplier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvSupplier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.CTextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnl
        '
        Me.pnl.Appearance.BackColor = System.Drawing.Color.White
        Me.pnl.Appearance.Options.UseBackColor = True
        Me.pnl.Controls.Add(Me.CButton4)
        Me.pnl.Controls.Add(Me.CButton3)
        Me.pnl.Controls.Add(Me.CButton2)
        Me.pnl.Controls.Add(Me.CButton1)
        Me.pnl.Controls.Add(Me.btnGenAP)
        Me.pnl.Controls.Add(Me.btnGenAR)
        Me.pnl.Controls.Add(Me.Label12)
        Me.pnl.Controls.Add(Me.Label11)
        Me.pnl.Controls.Add(Me.CTextEdit6)
        Me.pnl.Controls.Add(Me.btndelSet2)
        Me.pnl.Controls.Add(Me.Label10)
        Me.pnl.Controls.Add(Me.btndelset1)
        Me.pnl.Controls.Add(Me.btnPolset2)
        Me.pnl.Controls.Add(Me.Label9)
        Me.pnl.Controls.Add(Me.btnPolset1)
        Me.pnl.Controls.Add(Me.btnUncheck)
        Me.pnl.Controls.Add(Me.btnCheck)
        Me.pnl.Controls.Add(Me.btnSave)
        Me.pnl.Controls.Add(Me.btnDelrow)
        Me.pnl.Controls.Add(Me.btnAddrow)
        Me.pnl.Controls.Add(Me.btnExcel)
        Me.pnl.Controls.Add(Me.Label8)
        Me.pnl.Controls.Add(Me.CTextEdit5)
        Me.pnl.Controls.Add(Me.Label7)
        Me.pnl.Controls.Add(Me.CTextEdit2)
        Me.pnl.Controls.Add(Me.CComboBoxEdit1)
        Me.pnl.Controls.Add(Me.Label6)
        Me.pnl.Controls.Add(Me.CTextEdit4)
        Me.pnl.Controls.Add(Me.btnDelSUpplier)
        Me.pnl.Controls.Add(Me.Label5)
        Me.pnl.Controls.Add(Me.CDateEdit2)
        Me.pnl.Controls.Add(Me.Label4)
        Me.pnl.Controls.Add(Me.CDateEdit1)
        Me.pnl.Controls.Add(Me.Label3)
        Me.pnl.Controls.Add(Me.CTextEdit3)
        Me.pnl.Controls.Add(Me.Label2)
        Me.pnl.Controls.Add(Me.btnNewSupplier)
        Me.pnl.Controls.Add(Me.Label1)
        Me.pnl.Controls.Add(Me.CTextEdit1)
        Me.pnl.Controls.Add(Me.SplitContainer1)
        Me.pnl.Size = New System.Drawing.Size(1008, 590)
        '
        'grdData
        '
        Me.grdData.BizType = ""
        Me.grdData.CanExport = True
        Me.grdData.CanF1Copy = False
        Me.grdData.CanPrint = False
        Me.grdData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdData.Location = New System.Drawing.Point(0, 0)
        Me.grdData.MainView = Me.grvData
        Me.grdData.Name = "grdData"
        Me.grdData.QuickUpdateView = False
        Me.grdData.RowStyleField = ""
        Me.grdData.ShowOdd = True
        Me.grdData.ShowRowNumber = True
        Me.grdData.Size = New System.Drawing.Size(660, 348)
        Me.grdData.TabIndex = 0
        Me.grdData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvData})
        '
        'grvData
        '
        Me.grvData.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvData.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grvData.Appearance.FocusedRow.Options.UseBackColor = True
        Me.grvData.Appearance.FocusedRow.Options.UseFont = True
        Me.grvData.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvData.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.grvData.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvData.Appearance.OddRow.Options.UseBackColor = True
        Me.grvData.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grvData.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.grvData.Appearance.Row.Options.UseFont = True
        Me.grvData.Appearance.Row.Options.UseForeColor = True
        Me.grvData.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvData.Appearance.SelectedRow.Options.UseBackColor = True
        Me.grvData.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.grvData.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn32, Me.GridColumn31, Me.GridColumn30, Me.GridColumn29, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26})
        Me.grvData.GridControl = Me.grdData
        Me.grvData.GroupRowHeight = 28
        Me.grvData.IndicatorWidth = 40
        Me.grvData.Name = "grvData"
        Me.grvData.OptionsBehavior.Editable = False
        Me.grvData.OptionsPrint.AutoWidth = False
        Me.grvData.OptionsSelection.MultiSelect = True
        Me.grvData.OptionsView.ColumnAutoWidth = False
        Me.grvData.OptionsView.EnableAppearanceOddRow = True
        Me.grvData.OptionsView.ShowFooter = True
        Me.grvData.OptionsView.ShowGroupPanel = False
        Me.grvData.RowHeight = 28
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "出发地"
        Me.GridColumn1.FieldName = "POL"
        Me.GridColumn1.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "POL", "共{0}条记录")})
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 94
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "目的地"
        Me.GridColumn2.FieldName = "DEL"
        Me.GridColumn2.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 89
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "客户名称"
        Me.GridColumn3.FieldName = "CUSTOMER"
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
        Me.GridColumn4.Caption = "品牌"
        Me.GridColumn4.FieldName = "BRAND"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "车型"
        Me.GridColumn5.FieldName = "CAR_MODEL"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        '
        'GridColumn32
        '
        Me.GridColumn32.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn32.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn32.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn32.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn32.Caption = "含税价"
        Me.GridColumn32.FieldName = "PRICE_HS"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 5
        '
        'GridColumn31
        '
        Me.GridColumn31.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn31.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn31.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn31.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn31.Caption = "不含税价"
        Me.GridColumn31.FieldName = "PRICE_BHS"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 6
        '
        'GridColumn30
        '
        Me.GridColumn30.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn30.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn30.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn30.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn30.Caption = "预估收入"
        Me.GridColumn30.FieldName = "AR_ES"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 7
        '
        'GridColumn29
        '
        Me.GridColumn29.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn29.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn29.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn29.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn29.Caption = "开票收入"
        Me.GridColumn29.FieldName = "AR"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 8
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "参考里程"
        Me.GridColumn6.FieldName = "METERS"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 9
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "一级运价"
        Me.GridColumn7.FieldName = "AP1"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 10
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "二级运价"
        Me.GridColumn8.FieldName = "AP2"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 11
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.Caption = "三级运价"
        Me.GridColumn9.FieldName = "AP3"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 12
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.Caption = "四级运价"
        Me.GridColumn10.FieldName = "AP4"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 13
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.Caption = "五级运价"
        Me.GridColumn11.FieldName = "AP5"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 14
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.Caption = "六级运价"
        Me.GridColumn12.FieldName = "AP6"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 15
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.Caption = "七级运价"
        Me.GridColumn13.FieldName = "AP7"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 16
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.Caption = "八级运价"
        Me.GridColumn14.FieldName = "AP8"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 17
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.Caption = "九级运价"
        Me.GridColumn15.FieldName = "AP9"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 18
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn16.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn16.Caption = "十级运价"
        Me.GridColumn16.FieldName = "AP10"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 19
        '
        'GridColumn19
        '
        Me.GridColumn19.AppearanceCell.BackColor = System.Drawing.Color.LavenderBlush
        Me.GridColumn19.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn19.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn19.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn19.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn19.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn19.Caption = "起 匹配级别"
        Me.GridColumn19.FieldName = "POL_LEVEL"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 20
        '
        'GridColumn20
        '
        Me.GridColumn20.AppearanceCell.BackColor = System.Drawing.Color.LavenderBlush
        Me.GridColumn20.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn20.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn20.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn20.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn20.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn20.Caption = "起 省份"
        Me.GridColumn20.FieldName = "POL_PROVINCE"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 21
        '
        'GridColumn21
        '
        Me.GridColumn21.AppearanceCell.BackColor = System.Drawing.Color.LavenderBlush
        Me.GridColumn21.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn21.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn21.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn21.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn21.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn21.Caption = "起 市"
        Me.GridColumn21.FieldName = "POL_CITY"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 22
        '
        'GridColumn22
        '
        Me.GridColumn22.AppearanceCell.BackColor = System.Drawing.Color.LavenderBlush
        Me.GridColumn22.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn22.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn22.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn22.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn22.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn22.Caption = "起 区县"
        Me.GridColumn22.FieldName = "POL_AREA"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 23
        '
        'GridColumn23
        '
        Me.GridColumn23.AppearanceCell.BackColor = System.Drawing.Color.Lavender
        Me.GridColumn23.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn23.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn23.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn23.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn23.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn23.Caption = "终 匹配级别"
        Me.GridColumn23.FieldName = "DEL_LEVEL"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 24
        '
        'GridColumn24
        '
        Me.GridColumn24.AppearanceCell.BackColor = System.Drawing.Color.Lavender
        Me.GridColumn24.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn24.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn24.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn24.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn24.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn24.Caption = "终 省份"
        Me.GridColumn24.FieldName = "DEL_PROVINCE"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 25
        '
        'GridColumn25
        '
        Me.GridColumn25.AppearanceCell.BackColor = System.Drawing.Color.Lavender
        Me.GridColumn25.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn25.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn25.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn25.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn25.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn25.Caption = "终 市"
        Me.GridColumn25.FieldName = "DEL_CITY"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 26
        '
        'GridColumn26
        '
        Me.GridColumn26.AppearanceCell.BackColor = System.Drawing.Color.Lavender
        Me.GridColumn26.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn26.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn26.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn26.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn26.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn26.Caption = "终 区县"
        Me.GridColumn26.FieldName = "DEL_AREA"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 27
        '
        'grdSupplier
        '
        Me.grdSupplier.BizType = ""
        Me.grdSupplier.CanExport = True
        Me.grdSupplier.CanF1Copy = False
        Me.grdSupplier.CanPrint = False
        Me.grdSupplier.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdSupplier.Location = New System.Drawing.Point(0, 0)
        Me.grdSupplier.MainView = Me.grvSupplier
        Me.grdSupplier.Name = "grdSupplier"
        Me.grdSupplier.QuickUpdateView = False
        Me.grdSupplier.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox1, Me.RepositoryItemComboBox2})
        Me.grdSupplier.RowStyleField = ""
        Me.grdSupplier.ShowOdd = True
        Me.grdSupplier.ShowRowNumber = True
        Me.grdSupplier.Size = New System.Drawing.Size(332, 348)
        Me.grdSupplier.TabIndex = 1
        Me.grdSupplier.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvSupplier})
        '
        'grvSupplier
        '
        Me.grvSupplier.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvSupplier.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grvSupplier.Appearance.FocusedRow.Options.UseBackColor = True
        Me.grvSupplier.Appearance.FocusedRow.Options.UseFont = True
        Me.grvSupplier.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvSupplier.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.grvSupplier.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvSupplier.Appearance.OddRow.Options.UseBackColor = True
        Me.grvSupplier.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grvSupplier.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.grvSupplier.Appearance.Row.Options.UseFont = True
        Me.grvSupplier.Appearance.Row.Options.UseForeColor = True
        Me.grvSupplier.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvSupplier.Appearance.SelectedRow.Options.UseBackColor = True
        Me.grvSupplier.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.grvSupplier.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn17, Me.GridColumn18, Me.GridColumn27, Me.GridColumn28})
        Me.grvSupplier.GridControl = Me.grdSupplier
        Me.grvSupplier.GroupRowHeight = 28
        Me.grvSupplier.IndicatorWidth = 40
        Me.grvSupplier.Name = "grvSupplier"
        Me.grvSupplier.OptionsPrint.AutoWidth = False
        Me.grvSupplier.OptionsView.ColumnAutoWidth = False
        Me.grvSupplier.OptionsView.EnableAppearanceOddRow = True
        Me.grvSupplier.OptionsView.ShowFooter = True
        Me.grvSupplier.OptionsView.ShowGroupPanel = False
        Me.grvSupplier.RowHeight = 28
        '
        'GridColumn17
        '
        Me.GridColumn17.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn17.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn17.Caption = "承运商(简称)"
        Me.GridColumn17.FieldName = "GROUP_NAME"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "GROUP_NAME", "共{0}家")})
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 0
        Me.GridColumn17.Width = 92
        '
        'GridColumn18
        '
        Me.GridColumn18.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn18.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn18.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn18.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn18.Caption = "级别"
        Me.GridColumn18.ColumnEdit = Me.RepositoryItemComboBox1
        Me.GridColumn18.FieldName = "GROUP_LEVEL"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 1
        Me.GridColumn18.Width = 49
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Items.AddRange(New Object() {"一级", "二级", "三级", "四级", "五级", "六级", "七级", "八级", "九级", "十级"})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        Me.RepositoryItemComboBox1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'GridColumn27
        '
        Me.GridColumn27.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn27.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn27.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn27.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn27.Caption = "付款周期"
        Me.GridColumn27.ColumnEdit = Me.RepositoryItemComboBox2
        Me.GridColumn27.FieldName = "FKZQ"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 2
        Me.GridColumn27.Width = 61
        '
        'RepositoryItemComboBox2
        '
        Me.RepositoryItemComboBox2.AutoHeight = False
        Me.RepositoryItemComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox2.Items.AddRange(New Object() {"N+1", "N+2", "N+3"})
        Me.RepositoryItemComboBox2.Name = "RepositoryItemComboBox2"
        '
        'GridColumn28
        '
        Me.GridColumn28.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn28.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn28.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn28.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn28.Caption = "现金承兑比例"
        Me.GridColumn28.FieldName = "XJCD"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 3
        Me.GridColumn28.Width = 89
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 189)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.grdData)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.grdSupplier)
        Me.SplitContainer1.Size = New System.Drawing.Size(1002, 348)
        Me.SplitContainer1.SplitterDistance = 660
        Me.SplitContainer1.SplitterWidth = 10
        Me.SplitContainer1.TabIndex = 2
        '
        'CTextEdit1
        '
        Me.CTextEdit1.EnterMoveNextControl = True
        Me.CTextEdit1.Location = New System.Drawing.Point(110, 18)
        Me.CTextEdit1.Name = "CTextEdit1"
        Me.CTextEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit1.Size = New System.Drawing.Size(344, 23)
        Me.CTextEdit1.TabIndex = 3
        Me.CTextEdit1.Tag = "S_AP_PROJECT.PROJECT_NAME"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(35, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 17)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "项目名称"
        '
        'btnNewSupplier
        '
        Me.btnNewSupplier.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNewSupplier.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.btnNewSupplier.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.btnNewSupplier.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnNewSupplier.Appearance.Options.UseBackColor = True
        Me.btnNewSupplier.Appearance.Options.UseBorderColor = True
        Me.btnNewSupplier.Appearance.Options.UseForeColor = True
        Me.btnNewSupplier.ButtonColor = TMS.GUI.Control.buttonColor.Green
        Me.btnNewSupplier.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.btnNewSupplier.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNewSupplier.Location = New System.Drawing.Point(841, 155)
        Me.btnNewSupplier.Name = "btnNewSupplier"
        Me.btnNewSupplier.Size = New System.Drawing.Size(153, 23)
        Me.btnNewSupplier.TabIndex = 5
        Me.btnNewSupplier.Text = "新增承运商"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(35, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 17)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "开始日期"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(487, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 17)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "审核状态"
        '
        'CTextEdit3
        '
        Me.CTextEdit3.EnterMoveNextControl = True
        Me.CTextEdit3.Location = New System.Drawing.Point(562, 19)
        Me.CTextEdit3.Name = "CTextEdit3"
        Me.CTextEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit3.Properties.ReadOnly = True
        Me.CTextEdit3.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit3.TabIndex = 8
        Me.CTextEdit3.Tag = "S_AP_PROJECT.APPROVE_STATUS"
        '
        'CDateEdit1
        '
        Me.CDateEdit1.EditValue = Nothing
        Me.CDateEdit1.EnterMoveNextControl = True
        Me.CDateEdit1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.CDateEdit1.Location = New System.Drawing.Point(110, 47)
        Me.CDateEdit1.Name = "CDateEdit1"
        Me.CDateEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CDateEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CDateEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CDateEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CDateEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CDateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CDateEdit1.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.CDateEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.CDateEdit1.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.CDateEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.CDateEdit1.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.CDateEdit1.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.CDateEdit1.Size = New System.Drawing.Size(120, 23)
        Me.CDateEdit1.TabIndex = 10
        Me.CDateEdit1.Tag = "S_AP_PROJECT.BEGIN_DATE"
        '
        'CDateEdit2
        '
        Me.CDateEdit2.EditValue = Nothing
        Me.CDateEdit2.EnterMoveNextControl = True
        Me.CDateEdit2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.CDateEdit2.Location = New System.Drawing.Point(334, 47)
        Me.CDateEdit2.Name = "CDateEdit2"
        Me.CDateEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CDateEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.CDateEdit2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CDateEdit2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CDateEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CDateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CDateEdit2.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.CDateEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.CDateEdit2.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.CDateEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.CDateEdit2.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.CDateEdit2.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.CDateEdit2.Size = New System.Drawing.Size(120, 23)
        Me.CDateEdit2.TabIndex = 12
        Me.CDateEdit2.Tag = "S_AP_PROJECT.END_DATE"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(259, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 17)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "结束日期"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(487, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 17)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "启用状态"
        '
        'btnDelSUpplier
        '
        Me.btnDelSUpplier.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelSUpplier.Appearance.BackColor = System.Drawing.Color.White
        Me.btnDelSUpplier.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnDelSUpplier.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDelSUpplier.Appearance.Options.UseBackColor = True
        Me.btnDelSUpplier.Appearance.Options.UseBorderColor = True
        Me.btnDelSUpplier.Appearance.Options.UseForeColor = True
        Me.btnDelSUpplier.ButtonColor = TMS.GUI.Control.buttonColor.Black
        Me.btnDelSUpplier.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.btnDelSUpplier.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDelSUpplier.Location = New System.Drawing.Point(743, 155)
        Me.btnDelSUpplier.Name = "btnDelSUpplier"
        Me.btnDelSUpplier.Size = New System.Drawing.Size(92, 23)
        Me.btnDelSUpplier.TabIndex = 15
        Me.btnDelSUpplier.Text = "删除承运商"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(708, 51)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 17)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "更新人"
        '
        'CTextEdit4
        '
        Me.CTextEdit4.EnterMoveNextControl = True
        Me.CTextEdit4.Location = New System.Drawing.Point(783, 47)
        Me.CTextEdit4.Name = "CTextEdit4"
        Me.CTextEdit4.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit4.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit4.Properties.ReadOnly = True
        Me.CTextEdit4.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit4.TabIndex = 16
        Me.CTextEdit4.Tag = "S_AP_PROJECT.CREATE_BY"
        '
        'CComboBoxEdit1
        '
        Me.CComboBoxEdit1.EnterMoveNextControl = True
        Me.CComboBoxEdit1.Location = New System.Drawing.Point(562, 47)
        Me.CComboBoxEdit1.Name = "CComboBoxEdit1"
        Me.CComboBoxEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CComboBoxEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CComboBoxEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CComboBoxEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CComboBoxEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CComboBoxEdit1.Properties.Items.AddRange(New Object() {"未启用", "启用"})
        Me.CComboBoxEdit1.Size = New System.Drawing.Size(120, 23)
        Me.CComboBoxEdit1.TabIndex = 18
        Me.CComboBoxEdit1.Tag = "S_AP_PROJECT.B_ENABLE"
        Me.CComboBoxEdit1.TypeCode = Nothing
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(708, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 17)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "更新时间"
        '
        'CTextEdit2
        '
        Me.CTextEdit2.EnterMoveNextControl = True
        Me.CTextEdit2.Location = New System.Drawing.Point(783, 76)
        Me.CTextEdit2.Name = "CTextEdit2"
        Me.CTextEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit2.Properties.ReadOnly = True
        Me.CTextEdit2.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit2.TabIndex = 19
        Me.CTextEdit2.Tag = "S_AP_PROJECT.CREATE_DATE"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(35, 80)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 17)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "备注"
        '
        'CTextEdit5
        '
        Me.CTextEdit5.EnterMoveNextControl = True
        Me.CTextEdit5.Location = New System.Drawing.Point(110, 76)
        Me.CTextEdit5.Name = "CTextEdit5"
        Me.CTextEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit5.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit5.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit5.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit5.Size = New System.Drawing.Size(572, 23)
        Me.CTextEdit5.TabIndex = 21
        Me.CTextEdit5.Tag = "S_AP_PROJECT.REMARK"
        '
        'btnExcel
        '
        Me.btnExcel.Appearance.BackColor = System.Drawing.Color.White
        Me.btnExcel.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnExcel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnExcel.Appearance.Options.UseBackColor = True
        Me.btnExcel.Appearance.Options.UseBorderColor = True
        Me.btnExcel.Appearance.Options.UseForeColor = True
        Me.btnExcel.ButtonColor = TMS.GUI.Control.buttonColor.Black
        Me.btnExcel.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.btnExcel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExcel.Location = New System.Drawing.Point(152, 125)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(85, 23)
        Me.btnExcel.TabIndex = 23
        Me.btnExcel.Text = "excel 导入"
        '
        'btnAddrow
        '
        Me.btnAddrow.Appearance.BackColor = System.Drawing.Color.White
        Me.btnAddrow.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnAddrow.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddrow.Appearance.Options.UseBackColor = True
        Me.btnAddrow.Appearance.Options.UseBorderColor = True
        Me.btnAddrow.Appearance.Options.UseForeColor = True
        Me.btnAddrow.ButtonColor = TMS.GUI.Control.buttonColor.Black
        Me.btnAddrow.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.btnAddrow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAddrow.Location = New System.Drawing.Point(246, 125)
        Me.btnAddrow.Name = "btnAddrow"
        Me.btnAddrow.Size = New System.Drawing.Size(85, 23)
        Me.btnAddrow.TabIndex = 24
        Me.btnAddrow.Text = "新增1行"
        '
        'btnDelrow
        '
        Me.btnDelrow.Appearance.BackColor = System.Drawing.Color.White
        Me.btnDelrow.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnDelrow.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDelrow.Appearance.Options.UseBackColor = True
        Me.btnDelrow.Appearance.Options.UseBorderColor = True
        Me.btnDelrow.Appearance.Options.UseForeColor = True
        Me.btnDelrow.ButtonColor = TMS.GUI.Control.buttonColor.Black
        Me.btnDelrow.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.btnDelrow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDelrow.Location = New System.Drawing.Point(360, 125)
        Me.btnDelrow.Name = "btnDelrow"
        Me.btnDelrow.Size = New System.Drawing.Size(85, 23)
        Me.btnDelrow.TabIndex = 25
        Me.btnDelrow.Text = "删除所选行"
        '
        'btnSave
        '
        Me.btnSave.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.btnSave.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.btnSave.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnSave.Appearance.Options.UseBackColor = True
        Me.btnSave.Appearance.Options.UseBorderColor = True
        Me.btnSave.Appearance.Options.UseForeColor = True
        Me.btnSave.ButtonColor = TMS.GUI.Control.buttonColor.Window
        Me.btnSave.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.Location = New System.Drawing.Point(24, 125)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(112, 23)
        Me.btnSave.TabIndex = 26
        Me.btnSave.Text = "保存(&S)"
        '
        'btnCheck
        '
        Me.btnCheck.Appearance.BackColor = System.Drawing.Color.Gold
        Me.btnCheck.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnCheck.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCheck.Appearance.Options.UseBackColor = True
        Me.btnCheck.Appearance.Options.UseBorderColor = True
        Me.btnCheck.Appearance.Options.UseForeColor = True
        Me.btnCheck.ButtonColor = TMS.GUI.Control.buttonColor.Pink
        Me.btnCheck.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.btnCheck.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCheck.Location = New System.Drawing.Point(481, 125)
        Me.btnCheck.Name = "btnCheck"
        Me.btnCheck.Size = New System.Drawing.Size(85, 23)
        Me.btnCheck.TabIndex = 27
        Me.btnCheck.Text = "审核锁定"
        '
        'btnUncheck
        '
        Me.btnUncheck.Appearance.BackColor = System.Drawing.Color.White
        Me.btnUncheck.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnUncheck.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUncheck.Appearance.Options.UseBackColor = True
        Me.btnUncheck.Appearance.Options.UseBorderColor = True
        Me.btnUncheck.Appearance.Options.UseForeColor = True
        Me.btnUncheck.ButtonColor = TMS.GUI.Control.buttonColor.Black
        Me.btnUncheck.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.btnUncheck.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUncheck.Location = New System.Drawing.Point(575, 125)
        Me.btnUncheck.Name = "btnUncheck"
        Me.btnUncheck.Size = New System.Drawing.Size(85, 23)
        Me.btnUncheck.TabIndex = 28
        Me.btnUncheck.Text = "取消审核"
        '
        'btnPolset1
        '
        Me.btnPolset1.Appearance.BackColor = System.Drawing.Color.White
        Me.btnPolset1.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnPolset1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPolset1.Appearance.Options.UseBackColor = True
        Me.btnPolset1.Appearance.Options.UseBorderColor = True
        Me.btnPolset1.Appearance.Options.UseForeColor = True
        Me.btnPolset1.ButtonColor = TMS.GUI.Control.buttonColor.Black
        Me.btnPolset1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.btnPolset1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPolset1.Location = New System.Drawing.Point(152, 155)
        Me.btnPolset1.Name = "btnPolset1"
        Me.btnPolset1.Size = New System.Drawing.Size(85, 23)
        Me.btnPolset1.TabIndex = 29
        Me.btnPolset1.Text = "完全匹配"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(68, 159)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 17)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "出发地设置"
        '
        'btnPolset2
        '
        Me.btnPolset2.Appearance.BackColor = System.Drawing.Color.White
        Me.btnPolset2.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnPolset2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPolset2.Appearance.Options.UseBackColor = True
        Me.btnPolset2.Appearance.Options.UseBorderColor = True
        Me.btnPolset2.Appearance.Options.UseForeColor = True
        Me.btnPolset2.ButtonColor = TMS.GUI.Control.buttonColor.Black
        Me.btnPolset2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.btnPolset2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPolset2.Location = New System.Drawing.Point(246, 155)
        Me.btnPolset2.Name = "btnPolset2"
        Me.btnPolset2.Size = New System.Drawing.Size(85, 23)
        Me.btnPolset2.TabIndex = 31
        Me.btnPolset2.Text = "行政区划匹配"
        '
        'btndelSet2
        '
        Me.btndelSet2.Appearance.BackColor = System.Drawing.Color.White
        Me.btndelSet2.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btndelSet2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btndelSet2.Appearance.Options.UseBackColor = True
        Me.btndelSet2.Appearance.Options.UseBorderColor = True
        Me.btndelSet2.Appearance.Options.UseForeColor = True
        Me.btndelSet2.ButtonColor = TMS.GUI.Control.buttonColor.Black
        Me.btndelSet2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.btndelSet2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btndelSet2.Location = New System.Drawing.Point(575, 155)
        Me.btndelSet2.Name = "btndelSet2"
        Me.btndelSet2.Size = New System.Drawing.Size(85, 23)
        Me.btndelSet2.TabIndex = 34
        Me.btndelSet2.Text = "行政区划匹配"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(397, 159)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 17)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "目的地设置"
        '
        'btndelset1
        '
        Me.btndelset1.Appearance.BackColor = System.Drawing.Color.White
        Me.btndelset1.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btndelset1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btndelset1.Appearance.Options.UseBackColor = True
        Me.btndelset1.Appearance.Options.UseBorderColor = True
        Me.btndelset1.Appearance.Options.UseForeColor = True
        Me.btndelset1.ButtonColor = TMS.GUI.Control.buttonColor.Black
        Me.btndelset1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.btndelset1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btndelset1.Location = New System.Drawing.Point(481, 155)
        Me.btndelset1.Name = "btndelset1"
        Me.btndelset1.Size = New System.Drawing.Size(85, 23)
        Me.btndelset1.TabIndex = 32
        Me.btndelset1.Text = "完全匹配"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(708, 21)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(44, 17)
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "审核人"
        '
        'CTextEdit6
        '
        Me.CTextEdit6.EnterMoveNextControl = True
        Me.CTextEdit6.Location = New System.Drawing.Point(783, 17)
        Me.CTextEdit6.Name = "CTextEdit6"
        Me.CTextEdit6.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit6.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit6.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit6.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit6.Properties.ReadOnly = True
        Me.CTextEdit6.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit6.TabIndex = 35
        Me.CTextEdit6.Tag = "S_AP_PROJECT.APPROVE_BY"
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(842, 133)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(116, 17)
        Me.Label12.TabIndex = 37
        Me.Label12.Text = "修改完请记得点保存"
        '
        'btnGenAR
        '
        Me.btnGenAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnGenAR.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnGenAR.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.btnGenAR.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnGenAR.Appearance.Options.UseBackColor = True
        Me.btnGenAR.Appearance.Options.UseBorderColor = True
        Me.btnGenAR.Appearance.Options.UseForeColor = True
        Me.btnGenAR.ButtonColor = TMS.GUI.Control.buttonColor.GoldBrown
        Me.btnGenAR.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.btnGenAR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGenAR.Location = New System.Drawing.Point(23, 547)
        Me.btnGenAR.Name = "btnGenAR"
        Me.btnGenAR.Size = New System.Drawing.Size(143, 23)
        Me.btnGenAR.TabIndex = 38
        Me.btnGenAR.Text = "执行上游价格匹配"
        '
        'btnGenAP
        '
        Me.btnGenAP.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnGenAP.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnGenAP.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.btnGenAP.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnGenAP.Appearance.Options.UseBackColor = True
        Me.btnGenAP.Appearance.Options.UseBorderColor = True
        Me.btnGenAP.Appearance.Options.UseForeColor = True
        Me.btnGenAP.ButtonColor = TMS.GUI.Control.buttonColor.GoldBrown
        Me.btnGenAP.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.btnGenAP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGenAP.Location = New System.Drawing.Point(172, 547)
        Me.btnGenAP.Name = "btnGenAP"
        Me.btnGenAP.Size = New System.Drawing.Size(143, 23)
        Me.btnGenAP.TabIndex = 39
        Me.btnGenAP.Text = "执行下游价格匹配"
        '
        'CButton1
        '
        Me.CButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton1.Appearance.Options.UseBackColor = True
        Me.CButton1.Appearance.Options.UseBorderColor = True
        Me.CButton1.Appearance.Options.UseForeColor = True
        Me.CButton1.ButtonColor = TMS.GUI.Control.buttonColor.Little_Dog
        Me.CButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton1.Location = New System.Drawing.Point(322, 547)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(143, 23)
        Me.CButton1.TabIndex = 40
        Me.CButton1.Text = "查看上游未匹配清单"
        '
        'CButton2
        '
        Me.CButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton2.Appearance.Options.UseBackColor = True
        Me.CButton2.Appearance.Options.UseBorderColor = True
        Me.CButton2.Appearance.Options.UseForeColor = True
        Me.CButton2.ButtonColor = TMS.GUI.Control.buttonColor.Little_Dog
        Me.CButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton2.Location = New System.Drawing.Point(471, 547)
        Me.CButton2.Name = "CButton2"
        Me.CButton2.Size = New System.Drawing.Size(143, 23)
        Me.CButton2.TabIndex = 41
        Me.CButton2.Text = "查看下游未匹配清单"
        '
        'CButton3
        '
        Me.CButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.CButton3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.CButton3.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton3.Appearance.Options.UseBackColor = True
        Me.CButton3.Appearance.Options.UseBorderColor = True
        Me.CButton3.Appearance.Options.UseForeColor = True
        Me.CButton3.ButtonColor = TMS.GUI.Control.buttonColor.Orange
        Me.CButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton3.Location = New System.Drawing.Point(635, 547)
        Me.CButton3.Name = "CButton3"
        Me.CButton3.Size = New System.Drawing.Size(129, 23)
        Me.CButton3.TabIndex = 42
        Me.CButton3.Text = "测试上游价格"
        '
        'CButton4
        '
        Me.CButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.CButton4.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(87, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.CButton4.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton4.Appearance.Options.UseBackColor = True
        Me.CButton4.Appearance.Options.UseBorderColor = True
        Me.CButton4.Appearance.Options.UseForeColor = True
        Me.CButton4.ButtonColor = TMS.GUI.Control.buttonColor.Orange
        Me.CButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton4.Location = New System.Drawing.Point(774, 547)
        Me.CButton4.Name = "CButton4"
        Me.CButton4.Size = New System.Drawing.Size(129, 23)
        Me.CButton4.TabIndex = 43
        Me.CButton4.Text = "测试下游价格"
        '
        'ucNewAPedit
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.Name = "ucNewAPedit"
        Me.Size = New System.Drawing.Size(1008, 590)
        Me.pnl.ResumeLayout(False)
        Me.pnl.PerformLayout()
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdSupplier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvSupplier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.CTextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
