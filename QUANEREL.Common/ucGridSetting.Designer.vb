<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucGridSetting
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
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.grdData = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.repLookupOri = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemSpinEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.repDataType = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.repFix = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepPos = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.repSummaryType = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.repEdit = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.repColor = New DevExpress.XtraEditors.Repository.RepositoryItemColorEdit()
        Me.RepositoryItemColorEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemColorEdit()
        Me.CAddButton1 = New TMS.GUI.Control.CAddButton()
        Me.CDeleteButton1 = New TMS.GUI.Control.CDeleteButton()
        Me.CSaveButton1 = New TMS.GUI.Control.CSaveButton()
        Me.CSearchButton1 = New TMS.GUI.Control.CSearchButton()
        Me.edtType = New TMS.GUI.Control.CComboBoxEdit()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.edtSupport = New TMS.GUI.Control.CTextEdit()
        Me.CButton1 = New TMS.GUI.Control.CButton()
        Me.edtPwd = New System.Windows.Forms.TextBox()
        Me.grdColor = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemColorEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemColorEdit()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CButton2 = New TMS.GUI.Control.CButton()
        Me.CButton3 = New TMS.GUI.Control.CButton()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.btnExp = New TMS.GUI.Control.CButton()
        Me.btnImport = New TMS.GUI.Control.CButton()
        Me.chk1 = New TMS.GUI.Control.CCheckEdit()
        Me.pnl.SuspendLayout()
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repLookupOri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repDataType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repFix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repSummaryType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemColorEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtSupport.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemColorEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.chk1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnl
        '
        Me.pnl.Appearance.BackColor = System.Drawing.Color.White
        Me.pnl.Appearance.Options.UseBackColor = True
        Me.pnl.Controls.Add(Me.chk1)
        Me.pnl.Controls.Add(Me.btnImport)
        Me.pnl.Controls.Add(Me.btnExp)
        Me.pnl.Controls.Add(Me.SplitContainer1)
        Me.pnl.Controls.Add(Me.edtPwd)
        Me.pnl.Controls.Add(Me.CButton1)
        Me.pnl.Controls.Add(Me.edtSupport)
        Me.pnl.Controls.Add(Me.Label2)
        Me.pnl.Controls.Add(Me.Label1)
        Me.pnl.Controls.Add(Me.LinkLabel1)
        Me.pnl.Controls.Add(Me.edtType)
        Me.pnl.Controls.Add(Me.CSearchButton1)
        Me.pnl.Controls.Add(Me.CSaveButton1)
        Me.pnl.Controls.Add(Me.CDeleteButton1)
        Me.pnl.Controls.Add(Me.CAddButton1)
        Me.pnl.Size = New System.Drawing.Size(959, 586)
        '
        'grdData
        '
        Me.grdData.BizType = ""
        Me.grdData.CanExport = True
        Me.grdData.CanF1Copy = False
        Me.grdData.CanPrint = False
        Me.grdData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdData.Location = New System.Drawing.Point(0, 0)
        Me.grdData.MainView = Me.GridView1
        Me.grdData.Name = "grdData"
        Me.grdData.QuickUpdateView = False
        Me.grdData.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.repColor, Me.repFix, Me.repDataType, Me.RepositoryItemSpinEdit1, Me.repLookupOri, Me.RepositoryItemCheckEdit1, Me.RepPos, Me.repSummaryType, Me.repEdit, Me.RepositoryItemMemoExEdit1, Me.RepositoryItemColorEdit1, Me.RepositoryItemComboBox2})
        Me.grdData.ShowRowNumber = True
        Me.grdData.Size = New System.Drawing.Size(953, 325)
        Me.grdData.TabIndex = 0
        Me.grdData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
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
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn8, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn9, Me.GridColumn14, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn15, Me.GridColumn16, Me.GridColumn23, Me.GridColumn17, Me.GridColumn19, Me.GridColumn18, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn25, Me.GridColumn24, Me.GridColumn26, Me.GridColumn33, Me.GridColumn34, Me.GridColumn35, Me.GridColumn37, Me.GridColumn38, Me.GridColumn39})
        Me.GridView1.GridControl = Me.grdData
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.IndicatorWidth = 40
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 28
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "列名称"
        Me.GridColumn1.FieldName = "COL_CAPTION"
        Me.GridColumn1.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 100
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "所属数据表"
        Me.GridColumn2.FieldName = "COL_TABLE"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 100
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "预设字段"
        Me.GridColumn8.ColumnEdit = Me.repLookupOri
        Me.GridColumn8.FieldName = "ORI_ID"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 2
        Me.GridColumn8.Width = 94
        '
        'repLookupOri
        '
        Me.repLookupOri.AutoHeight = False
        Me.repLookupOri.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repLookupOri.CaseSensitiveSearch = True
        Me.repLookupOri.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ORI_ID", 100, "内部编号"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("COL_CAPTION", 100, "列名称"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("COL_TABLE", 100, "所属数据表"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("COL_FIELD", 100, "对应字段"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DATA_TYPE", 100, "数据类型")})
        Me.repLookupOri.DisplayMember = "COL_FIELD"
        Me.repLookupOri.DropDownRows = 30
        Me.repLookupOri.Name = "repLookupOri"
        Me.repLookupOri.NullText = ""
        Me.repLookupOri.PopupWidth = 600
        Me.repLookupOri.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "对应字段"
        Me.GridColumn3.FieldName = "COL_FIELD"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 3
        Me.GridColumn3.Width = 100
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "排序号"
        Me.GridColumn4.FieldName = "COL_SEQ"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 4
        Me.GridColumn4.Width = 64
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "字段宽度"
        Me.GridColumn5.ColumnEdit = Me.RepositoryItemSpinEdit1
        Me.GridColumn5.FieldName = "COL_WIDTH"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 5
        Me.GridColumn5.Width = 78
        '
        'RepositoryItemSpinEdit1
        '
        Me.RepositoryItemSpinEdit1.AutoHeight = False
        Me.RepositoryItemSpinEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.RepositoryItemSpinEdit1.IsFloatValue = False
        Me.RepositoryItemSpinEdit1.MaxValue = New Decimal(New Integer() {500, 0, 0, 0})
        Me.RepositoryItemSpinEdit1.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.RepositoryItemSpinEdit1.Name = "RepositoryItemSpinEdit1"
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "数据类型"
        Me.GridColumn6.ColumnEdit = Me.repDataType
        Me.GridColumn6.FieldName = "DATA_TYPE"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 6
        Me.GridColumn6.Width = 69
        '
        'repDataType
        '
        Me.repDataType.AutoHeight = False
        Me.repDataType.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repDataType.Items.AddRange(New Object() {"文本", "日期", "日期时间", "整数", "小数"})
        Me.repDataType.Name = "repDataType"
        Me.repDataType.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "固定列"
        Me.GridColumn7.ColumnEdit = Me.repFix
        Me.GridColumn7.FieldName = "COL_FIX"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 9
        Me.GridColumn7.Width = 70
        '
        'repFix
        '
        Me.repFix.AutoHeight = False
        Me.repFix.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repFix.Items.AddRange(New Object() {"", "左", "右"})
        Me.repFix.Name = "repFix"
        Me.repFix.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.Caption = "禁止删除"
        Me.GridColumn9.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn9.FieldName = "B_LOCK"
        Me.GridColumn9.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Right
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 31
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckEdit1.ValueChecked = New Decimal(New Integer() {1, 0, 0, 0})
        Me.RepositoryItemCheckEdit1.ValueUnchecked = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.Caption = "名称锁定"
        Me.GridColumn14.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn14.FieldName = "B_LOCK2"
        Me.GridColumn14.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Right
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 30
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.Caption = "表头位置"
        Me.GridColumn10.ColumnEdit = Me.RepPos
        Me.GridColumn10.FieldName = "HEAD_POS"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 26
        '
        'RepPos
        '
        Me.RepPos.AutoHeight = False
        Me.RepPos.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepPos.Items.AddRange(New Object() {"", "居中", "居左", "居右"})
        Me.RepPos.Name = "RepPos"
        Me.RepPos.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.Caption = "字段位置"
        Me.GridColumn11.ColumnEdit = Me.RepPos
        Me.GridColumn11.FieldName = "CELL_POS"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 25
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.Caption = "合计项计算"
        Me.GridColumn12.ColumnEdit = Me.repSummaryType
        Me.GridColumn12.FieldName = "COL_FOOT"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 10
        '
        'repSummaryType
        '
        Me.repSummaryType.AutoHeight = False
        Me.repSummaryType.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repSummaryType.Items.AddRange(New Object() {"", "求和", "计数", "最大值", "最小值", "平均值"})
        Me.repSummaryType.Name = "repSummaryType"
        Me.repSummaryType.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.Caption = "合计项格式"
        Me.GridColumn13.FieldName = "COL_FOOT_FORMAT"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 21
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.Caption = "分组顺序(0不分组)"
        Me.GridColumn15.FieldName = "B_GROUP"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 22
        Me.GridColumn15.Width = 123
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn16.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn16.Caption = "可编辑"
        Me.GridColumn16.ColumnEdit = Me.repEdit
        Me.GridColumn16.FieldName = "B_EDIT"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 7
        '
        'repEdit
        '
        Me.repEdit.AutoHeight = False
        Me.repEdit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repEdit.Items.AddRange(New Object() {"", "只读", "可编辑"})
        Me.repEdit.Name = "repEdit"
        '
        'GridColumn23
        '
        Me.GridColumn23.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn23.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn23.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn23.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn23.Caption = "编辑锁定ID"
        Me.GridColumn23.FieldName = "LOCK_ID"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 8
        Me.GridColumn23.Width = 92
        '
        'GridColumn17
        '
        Me.GridColumn17.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn17.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn17.Caption = "数学公式"
        Me.GridColumn17.ColumnEdit = Me.RepositoryItemMemoExEdit1
        Me.GridColumn17.FieldName = "CALC_MATH"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 12
        '
        'RepositoryItemMemoExEdit1
        '
        Me.RepositoryItemMemoExEdit1.AutoHeight = False
        Me.RepositoryItemMemoExEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        Me.RepositoryItemMemoExEdit1.PopupFormSize = New System.Drawing.Size(800, 500)
        Me.RepositoryItemMemoExEdit1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'GridColumn19
        '
        Me.GridColumn19.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn19.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn19.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn19.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn19.Caption = "脚本"
        Me.GridColumn19.ColumnEdit = Me.RepositoryItemMemoExEdit1
        Me.GridColumn19.FieldName = "CALC_SQL"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 14
        '
        'GridColumn18
        '
        Me.GridColumn18.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn18.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn18.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn18.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn18.Caption = "执行顺序"
        Me.GridColumn18.FieldName = "MATH_SEQ"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 16
        '
        'GridColumn20
        '
        Me.GridColumn20.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn20.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn20.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn20.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn20.Caption = "自动执行公式"
        Me.GridColumn20.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn20.FieldName = "B_AUTO_MATH"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 13
        Me.GridColumn20.Width = 100
        '
        'GridColumn21
        '
        Me.GridColumn21.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn21.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn21.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn21.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn21.Caption = "自动执行脚本"
        Me.GridColumn21.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn21.FieldName = "B_AUTO_SQL"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 15
        Me.GridColumn21.Width = 100
        '
        'GridColumn22
        '
        Me.GridColumn22.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn22.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn22.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn22.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn22.Caption = "普通下拉框代码"
        Me.GridColumn22.FieldName = "DROP_CODE"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 18
        Me.GridColumn22.Width = 108
        '
        'GridColumn25
        '
        Me.GridColumn25.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn25.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn25.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn25.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn25.Caption = "特殊下拉框代码"
        Me.GridColumn25.FieldName = "DROP_CODE2"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 19
        Me.GridColumn25.Width = 106
        '
        'GridColumn24
        '
        Me.GridColumn24.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn24.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn24.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn24.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn24.Caption = "触发字段"
        Me.GridColumn24.FieldName = "AUTO_FIELD"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 17
        '
        'GridColumn26
        '
        Me.GridColumn26.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn26.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn26.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn26.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn26.Caption = "动态下拉脚本"
        Me.GridColumn26.ColumnEdit = Me.RepositoryItemMemoExEdit1
        Me.GridColumn26.FieldName = "DROP_SQL"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 20
        Me.GridColumn26.Width = 116
        '
        'GridColumn33
        '
        Me.GridColumn33.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn33.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn33.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn33.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn33.Caption = "重复校验"
        Me.GridColumn33.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn33.FieldName = "B_CHK_RPT"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 11
        Me.GridColumn33.Width = 78
        '
        'GridColumn34
        '
        Me.GridColumn34.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn34.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn34.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn34.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn34.Caption = "显示分组头"
        Me.GridColumn34.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn34.FieldName = "B_SUM_HEAD"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 23
        '
        'GridColumn35
        '
        Me.GridColumn35.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn35.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn35.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn35.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn35.Caption = "显示分组尾"
        Me.GridColumn35.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn35.FieldName = "B_SUM_FOOT"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 24
        '
        'GridColumn37
        '
        Me.GridColumn37.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn37.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn37.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn37.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn37.Caption = "附加标签"
        Me.GridColumn37.FieldName = "COL_SUM"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 27
        '
        'GridColumn38
        '
        Me.GridColumn38.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn38.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn38.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn38.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn38.Caption = "部门限定"
        Me.GridColumn38.FieldName = "DATA_GROUP"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.Visible = True
        Me.GridColumn38.VisibleIndex = 28
        '
        'GridColumn39
        '
        Me.GridColumn39.Caption = "筛选模式"
        Me.GridColumn39.ColumnEdit = Me.RepositoryItemComboBox2
        Me.GridColumn39.FieldName = "POPUP_MODE"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 29
        '
        'RepositoryItemComboBox2
        '
        Me.RepositoryItemComboBox2.AutoHeight = False
        Me.RepositoryItemComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox2.Items.AddRange(New Object() {"勾选", "日期"})
        Me.RepositoryItemComboBox2.Name = "RepositoryItemComboBox2"
        '
        'repColor
        '
        Me.repColor.AutoHeight = False
        Me.repColor.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repColor.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.repColor.Name = "repColor"
        Me.repColor.ShowSystemColors = False
        Me.repColor.ShowWebColors = False
        Me.repColor.StoreColorAsInteger = True
        '
        'RepositoryItemColorEdit1
        '
        Me.RepositoryItemColorEdit1.AutoHeight = False
        Me.RepositoryItemColorEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemColorEdit1.Name = "RepositoryItemColorEdit1"
        Me.RepositoryItemColorEdit1.StoreColorAsInteger = True
        '
        'CAddButton1
        '
        Me.CAddButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CAddButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CAddButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CAddButton1.Appearance.Options.UseBackColor = True
        Me.CAddButton1.Appearance.Options.UseBorderColor = True
        Me.CAddButton1.Appearance.Options.UseForeColor = True
        Me.CAddButton1.ButtonColor = TMS.GUI.Control.buttonColor.success
        Me.CAddButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.CAddButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAddButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.CAddButton1.Location = New System.Drawing.Point(100, 41)
        Me.CAddButton1.Name = "CAddButton1"
        Me.CAddButton1.Size = New System.Drawing.Size(80, 30)
        Me.CAddButton1.TabIndex = 2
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
        Me.CDeleteButton1.ButtonColor = TMS.GUI.Control.buttonColor.danger
        Me.CDeleteButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.CDeleteButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CDeleteButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.CDeleteButton1.Location = New System.Drawing.Point(186, 41)
        Me.CDeleteButton1.Name = "CDeleteButton1"
        Me.CDeleteButton1.Size = New System.Drawing.Size(80, 30)
        Me.CDeleteButton1.TabIndex = 3
        Me.CDeleteButton1.Text = "删除(&D)"
        '
        'CSaveButton1
        '
        Me.CSaveButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSaveButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSaveButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSaveButton1.Appearance.Options.UseBackColor = True
        Me.CSaveButton1.Appearance.Options.UseBorderColor = True
        Me.CSaveButton1.Appearance.Options.UseForeColor = True
        Me.CSaveButton1.ButtonColor = TMS.GUI.Control.buttonColor.primary
        Me.CSaveButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.CSaveButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSaveButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.CSaveButton1.Location = New System.Drawing.Point(272, 41)
        Me.CSaveButton1.Name = "CSaveButton1"
        Me.CSaveButton1.Size = New System.Drawing.Size(80, 30)
        Me.CSaveButton1.TabIndex = 4
        Me.CSaveButton1.Text = "保存(&S)"
        '
        'CSearchButton1
        '
        Me.CSearchButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSearchButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSearchButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSearchButton1.Appearance.Options.UseBackColor = True
        Me.CSearchButton1.Appearance.Options.UseBorderColor = True
        Me.CSearchButton1.Appearance.Options.UseForeColor = True
        Me.CSearchButton1.ButtonColor = TMS.GUI.Control.buttonColor.primary
        Me.CSearchButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.CSearchButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSearchButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.CSearchButton1.Location = New System.Drawing.Point(14, 41)
        Me.CSearchButton1.Name = "CSearchButton1"
        Me.CSearchButton1.Size = New System.Drawing.Size(80, 30)
        Me.CSearchButton1.TabIndex = 5
        Me.CSearchButton1.Text = "检索(&F)"
        '
        'edtType
        '
        Me.edtType.EnterMoveNextControl = True
        Me.edtType.Location = New System.Drawing.Point(104, 12)
        Me.edtType.Name = "edtType"
        Me.edtType.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtType.Properties.Appearance.Options.UseForeColor = True
        Me.edtType.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtType.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtType.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtType.Properties.DropDownRows = 30
        Me.edtType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.edtType.Size = New System.Drawing.Size(211, 23)
        Me.edtType.TabIndex = 6
        Me.edtType.TypeCode = Nothing
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(324, 15)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(32, 17)
        Me.LinkLabel1.TabIndex = 8
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "刷新"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(25, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 17)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "表格类型"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(378, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 17)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "支持的数据表"
        '
        'edtSupport
        '
        Me.edtSupport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtSupport.EnterMoveNextControl = True
        Me.edtSupport.Location = New System.Drawing.Point(523, 12)
        Me.edtSupport.Name = "edtSupport"
        Me.edtSupport.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtSupport.Properties.Appearance.Options.UseForeColor = True
        Me.edtSupport.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtSupport.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtSupport.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtSupport.Properties.ReadOnly = True
        Me.edtSupport.Size = New System.Drawing.Size(421, 23)
        Me.edtSupport.TabIndex = 11
        '
        'CButton1
        '
        Me.CButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton1.Appearance.Options.UseBackColor = True
        Me.CButton1.Appearance.Options.UseBorderColor = True
        Me.CButton1.Appearance.Options.UseForeColor = True
        Me.CButton1.ButtonColor = TMS.GUI.Control.buttonColor.normal
        Me.CButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.CButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton1.Location = New System.Drawing.Point(884, 48)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(60, 23)
        Me.CButton1.TabIndex = 13
        Me.CButton1.Text = "高级"
        '
        'edtPwd
        '
        Me.edtPwd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtPwd.Location = New System.Drawing.Point(814, 49)
        Me.edtPwd.Name = "edtPwd"
        Me.edtPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.edtPwd.Size = New System.Drawing.Size(64, 23)
        Me.edtPwd.TabIndex = 14
        '
        'grdColor
        '
        Me.grdColor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdColor.BizType = ""
        Me.grdColor.CanExport = True
        Me.grdColor.CanF1Copy = False
        Me.grdColor.CanPrint = False
        Me.grdColor.Location = New System.Drawing.Point(88, 3)
        Me.grdColor.MainView = Me.GridView2
        Me.grdColor.Name = "grdColor"
        Me.grdColor.QuickUpdateView = False
        Me.grdColor.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemColorEdit2, Me.RepositoryItemCheckEdit2, Me.RepositoryItemComboBox1})
        Me.grdColor.ShowRowNumber = True
        Me.grdColor.Size = New System.Drawing.Size(862, 156)
        Me.grdColor.TabIndex = 15
        Me.grdColor.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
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
        Me.GridView2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn27, Me.GridColumn28, Me.GridColumn31, Me.GridColumn32, Me.GridColumn29, Me.GridColumn30, Me.GridColumn36})
        Me.GridView2.GridControl = Me.grdColor
        Me.GridView2.GroupRowHeight = 28
        Me.GridView2.IndicatorWidth = 40
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsPrint.AutoWidth = False
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.EnableAppearanceOddRow = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.RowHeight = 28
        '
        'GridColumn27
        '
        Me.GridColumn27.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn27.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn27.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn27.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn27.Caption = "顺序号"
        Me.GridColumn27.FieldName = "SEQ"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 0
        '
        'GridColumn28
        '
        Me.GridColumn28.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn28.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn28.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn28.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn28.Caption = "背景色"
        Me.GridColumn28.ColumnEdit = Me.RepositoryItemColorEdit2
        Me.GridColumn28.FieldName = "BK_COLOR"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 2
        Me.GridColumn28.Width = 77
        '
        'RepositoryItemColorEdit2
        '
        Me.RepositoryItemColorEdit2.AutoHeight = False
        Me.RepositoryItemColorEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemColorEdit2.Name = "RepositoryItemColorEdit2"
        Me.RepositoryItemColorEdit2.StoreColorAsInteger = True
        Me.RepositoryItemColorEdit2.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        '
        'GridColumn31
        '
        Me.GridColumn31.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn31.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn31.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn31.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn31.Caption = "字体颜色"
        Me.GridColumn31.ColumnEdit = Me.RepositoryItemColorEdit2
        Me.GridColumn31.FieldName = "FORE_COLOR"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 1
        Me.GridColumn31.Width = 73
        '
        'GridColumn32
        '
        Me.GridColumn32.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn32.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn32.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn32.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn32.Caption = "粗体"
        Me.GridColumn32.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.GridColumn32.FieldName = "B_BOLD"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 3
        Me.GridColumn32.Width = 47
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckEdit2.ValueChecked = New Decimal(New Integer() {1, 0, 0, 0})
        Me.RepositoryItemCheckEdit2.ValueUnchecked = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'GridColumn29
        '
        Me.GridColumn29.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn29.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn29.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn29.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn29.Caption = "条件"
        Me.GridColumn29.ColumnEdit = Me.RepositoryItemComboBox1
        Me.GridColumn29.FieldName = "STR1"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 5
        Me.GridColumn29.Width = 97
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Items.AddRange(New Object() {"无条件", "为空", "不为空", "为空或为0", "不为空且不为0", "等于", "不等于", "在范围内", "不在范围内", "大于", "大于等于", "小于", "小于等于", "长度大于等于", "长度小于等于", "相似于", "不相似于", "日期+X天大于等于今天", "日期+X天小于等于今天"})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        Me.RepositoryItemComboBox1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'GridColumn30
        '
        Me.GridColumn30.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn30.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn30.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn30.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn30.Caption = "值"
        Me.GridColumn30.FieldName = "VAL1"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 6
        '
        'GridColumn36
        '
        Me.GridColumn36.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn36.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn36.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn36.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn36.Caption = "关联字段"
        Me.GridColumn36.FieldName = "COL"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 4
        Me.GridColumn36.Width = 98
        '
        'CButton2
        '
        Me.CButton2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton2.Appearance.Options.UseBackColor = True
        Me.CButton2.Appearance.Options.UseBorderColor = True
        Me.CButton2.Appearance.Options.UseForeColor = True
        Me.CButton2.ButtonColor = TMS.GUI.Control.buttonColor.normal
        Me.CButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.CButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton2.Location = New System.Drawing.Point(19, 16)
        Me.CButton2.Name = "CButton2"
        Me.CButton2.Size = New System.Drawing.Size(53, 23)
        Me.CButton2.TabIndex = 16
        Me.CButton2.Text = "+"
        '
        'CButton3
        '
        Me.CButton3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CButton3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CButton3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton3.Appearance.Options.UseBackColor = True
        Me.CButton3.Appearance.Options.UseBorderColor = True
        Me.CButton3.Appearance.Options.UseForeColor = True
        Me.CButton3.ButtonColor = TMS.GUI.Control.buttonColor.normal
        Me.CButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.CButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton3.Location = New System.Drawing.Point(19, 45)
        Me.CButton3.Name = "CButton3"
        Me.CButton3.Size = New System.Drawing.Size(53, 23)
        Me.CButton3.TabIndex = 17
        Me.CButton3.Text = "-"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 77)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.grdData)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.grdColor)
        Me.SplitContainer1.Panel2.Controls.Add(Me.CButton3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.CButton2)
        Me.SplitContainer1.Size = New System.Drawing.Size(953, 497)
        Me.SplitContainer1.SplitterDistance = 325
        Me.SplitContainer1.SplitterWidth = 10
        Me.SplitContainer1.TabIndex = 18
        '
        'btnExp
        '
        Me.btnExp.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnExp.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.btnExp.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnExp.Appearance.Options.UseBackColor = True
        Me.btnExp.Appearance.Options.UseBorderColor = True
        Me.btnExp.Appearance.Options.UseForeColor = True
        Me.btnExp.ButtonColor = TMS.GUI.Control.buttonColor.normal
        Me.btnExp.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnExp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExp.Location = New System.Drawing.Point(463, 49)
        Me.btnExp.Name = "btnExp"
        Me.btnExp.Size = New System.Drawing.Size(75, 23)
        Me.btnExp.TabIndex = 19
        Me.btnExp.Text = "上传"
        '
        'btnImport
        '
        Me.btnImport.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnImport.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.btnImport.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnImport.Appearance.Options.UseBackColor = True
        Me.btnImport.Appearance.Options.UseBorderColor = True
        Me.btnImport.Appearance.Options.UseForeColor = True
        Me.btnImport.ButtonColor = TMS.GUI.Control.buttonColor.normal
        Me.btnImport.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnImport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnImport.Location = New System.Drawing.Point(382, 49)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(75, 23)
        Me.btnImport.TabIndex = 20
        Me.btnImport.Text = "下载"
        '
        'chk1
        '
        Me.chk1.EnterMoveNextControl = True
        Me.chk1.Location = New System.Drawing.Point(463, 13)
        Me.chk1.Name = "chk1"
        Me.chk1.Properties.Caption = "过滤"
        Me.chk1.Size = New System.Drawing.Size(54, 19)
        Me.chk1.TabIndex = 21
        '
        'ucGridSetting
        '
        Me.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.Name = "ucGridSetting"
        Me.Size = New System.Drawing.Size(959, 586)
        Me.pnl.ResumeLayout(False)
        Me.pnl.PerformLayout()
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repLookupOri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemSpinEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repDataType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repFix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repSummaryType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemColorEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtSupport.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemColorEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.chk1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grdData As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents repColor As DevExpress.XtraEditors.Repository.RepositoryItemColorEdit
    Friend WithEvents repDataType As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents repFix As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemSpinEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents CDeleteButton1 As TMS.GUI.Control.CDeleteButton
    Friend WithEvents CAddButton1 As TMS.GUI.Control.CAddButton
    Friend WithEvents CSaveButton1 As TMS.GUI.Control.CSaveButton
    Friend WithEvents CSearchButton1 As TMS.GUI.Control.CSearchButton
    Friend WithEvents edtType As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents repLookupOri As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepPos As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents repSummaryType As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents edtSupport As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CButton1 As TMS.GUI.Control.CButton
    Friend WithEvents edtPwd As System.Windows.Forms.TextBox
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents repEdit As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemColorEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemColorEdit
    Friend WithEvents grdColor As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents CButton3 As TMS.GUI.Control.CButton
    Friend WithEvents CButton2 As TMS.GUI.Control.CButton
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemColorEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemColorEdit
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnImport As TMS.GUI.Control.CButton
    Friend WithEvents btnExp As TMS.GUI.Control.CButton
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chk1 As TMS.GUI.Control.CCheckEdit
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox

End Class
