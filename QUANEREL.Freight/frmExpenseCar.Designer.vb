<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExpenseCar
    Inherits TMS.GUI.Control.CBaseForm

    'Form 重写 Dispose，以清理组件列表。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExpenseCar))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.CTextEdit3 = New TMS.GUI.Control.CTextEdit()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.btnPrint = New TMS.GUI.Control.CPrintButton()
        Me.grvData = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grdData = New TMS.GUI.Control.CGridControl(Me.components)
        Me.CImageComboBoxEdit2 = New TMS.GUI.Control.CImageComboBoxEdit()
        Me.CImageComboBoxEdit1 = New TMS.GUI.Control.CImageComboBoxEdit()
        Me.CMemoEdit1 = New TMS.GUI.Control.CMemoEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.CTextEdit2 = New TMS.GUI.Control.CTextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.CTextEdit1 = New TMS.GUI.Control.CTextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.CTextEdit4 = New TMS.GUI.Control.CTextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.edtCreateBy = New TMS.GUI.Control.CTextEdit()
        Me.edtCreateDate = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.btnClose = New TMS.GUI.Control.CCloseButton()
        Me.btnADD = New TMS.GUI.Control.CAddButton()
        Me.btnDel = New TMS.GUI.Control.CDeleteButton()
        Me.btnSave = New TMS.GUI.Control.CSaveButton()
        Me.btnApprove = New TMS.GUI.Control.CApproveButton()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.edtDriver = New TMS.GUI.Control.CComboBoxEdit()
        Me.CButton1 = New TMS.GUI.Control.CButton()
        Me.grdCar = New TMS.GUI.Control.CGridControl(Me.components)
        Me.grvCar = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.CTextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CImageComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CImageComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCreateBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCreateDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCreateDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDriver.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdCar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvCar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CTextEdit3
        '
        Me.CTextEdit3.EnterMoveNextControl = True
        Me.CTextEdit3.Location = New System.Drawing.Point(354, 12)
        Me.CTextEdit3.Name = "CTextEdit3"
        Me.CTextEdit3.Properties.ReadOnly = True
        Me.CTextEdit3.Size = New System.Drawing.Size(120, 21)
        Me.CTextEdit3.TabIndex = 104
        Me.CTextEdit3.Tag = "ACC_EXPENSE.AMOUNT"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.LookAndFeel.SkinName = "Lilian"
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckEdit1.NullText = "0"
        Me.RepositoryItemCheckEdit1.ValueChecked = New Decimal(New Integer() {1, 0, 0, 0})
        Me.RepositoryItemCheckEdit1.ValueUnchecked = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'LabelControl5
        '
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.Location = New System.Drawing.Point(248, 12)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(100, 21)
        Me.LabelControl5.TabIndex = 103
        Me.LabelControl5.Text = "总金额"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnPrint.Location = New System.Drawing.Point(530, 588)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(80, 30)
        Me.btnPrint.TabIndex = 102
        Me.btnPrint.Text = "打印(&P)"
        '
        'grvData
        '
        Me.grvData.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6})
        Me.grvData.GridControl = Me.grdData
        Me.grvData.Name = "grvData"
        Me.grvData.OptionsPrint.AutoWidth = False
        Me.grvData.OptionsPrint.PrintPreview = True
        Me.grvData.OptionsView.ColumnAutoWidth = False
        Me.grvData.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "费用名称"
        Me.GridColumn1.FieldName = "CHARGE_NAME"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 137
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "金额"
        Me.GridColumn2.FieldName = "AP_AMOUNT"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 70
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "经销店/收款方"
        Me.GridColumn3.FieldName = "AP_ACCOUNTS_NAME"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 135
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "备注"
        Me.GridColumn4.FieldName = "REMARK"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 139
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "VIN"
        Me.GridColumn5.FieldName = "VIN"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 131
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "派车单号"
        Me.GridColumn6.FieldName = "TRANS_NO"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        Me.GridColumn6.Width = 134
        '
        'grdData
        '
        Me.grdData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdData.CanExport = True
        Me.grdData.CanF1Copy = False
        Me.grdData.CanPrint = False
        Me.grdData.Location = New System.Drawing.Point(10, 153)
        Me.grdData.MainView = Me.grvData
        Me.grdData.Name = "grdData"
        Me.grdData.QuickUpdateView = False
        Me.grdData.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.grdData.Size = New System.Drawing.Size(772, 215)
        Me.grdData.TabIndex = 99
        Me.grdData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvData})
        '
        'CImageComboBoxEdit2
        '
        Me.CImageComboBoxEdit2.EnterMoveNextControl = True
        Me.CImageComboBoxEdit2.Location = New System.Drawing.Point(116, 93)
        Me.CImageComboBoxEdit2.Name = "CImageComboBoxEdit2"
        Me.CImageComboBoxEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CImageComboBoxEdit2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("已报销", New Decimal(New Integer() {1, 0, 0, 0}), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("未报销", New Decimal(New Integer() {0, 0, 0, 0}), -1)})
        Me.CImageComboBoxEdit2.Properties.ReadOnly = True
        Me.CImageComboBoxEdit2.Size = New System.Drawing.Size(120, 21)
        Me.CImageComboBoxEdit2.TabIndex = 100
        Me.CImageComboBoxEdit2.Tag = "ACC_EXPENSE.B_EXPENSE"
        '
        'CImageComboBoxEdit1
        '
        Me.CImageComboBoxEdit1.EnterMoveNextControl = True
        Me.CImageComboBoxEdit1.Location = New System.Drawing.Point(354, 93)
        Me.CImageComboBoxEdit1.Name = "CImageComboBoxEdit1"
        Me.CImageComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CImageComboBoxEdit1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("未审批", New Decimal(New Integer() {0, 0, 0, 0}), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("审批通过", New Decimal(New Integer() {1, 0, 0, 0}), -1)})
        Me.CImageComboBoxEdit1.Properties.ReadOnly = True
        Me.CImageComboBoxEdit1.Size = New System.Drawing.Size(120, 21)
        Me.CImageComboBoxEdit1.TabIndex = 101
        Me.CImageComboBoxEdit1.Tag = "ACC_EXPENSE.B_APPROVE"
        '
        'CMemoEdit1
        '
        Me.CMemoEdit1.Location = New System.Drawing.Point(588, 12)
        Me.CMemoEdit1.Name = "CMemoEdit1"
        Me.CMemoEdit1.Size = New System.Drawing.Size(194, 103)
        Me.CMemoEdit1.TabIndex = 98
        Me.CMemoEdit1.Tag = "ACC_EXPENSE.REMARK"
        '
        'LabelControl8
        '
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.Location = New System.Drawing.Point(248, 93)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(100, 21)
        Me.LabelControl8.TabIndex = 96
        Me.LabelControl8.Text = "审批状态"
        '
        'LabelControl3
        '
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Location = New System.Drawing.Point(10, 93)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(100, 21)
        Me.LabelControl3.TabIndex = 97
        Me.LabelControl3.Text = "报销状态"
        '
        'CTextEdit2
        '
        Me.CTextEdit2.EnterMoveNextControl = True
        Me.CTextEdit2.Location = New System.Drawing.Point(354, 66)
        Me.CTextEdit2.Name = "CTextEdit2"
        Me.CTextEdit2.Properties.ReadOnly = True
        Me.CTextEdit2.Size = New System.Drawing.Size(120, 21)
        Me.CTextEdit2.TabIndex = 95
        Me.CTextEdit2.Tag = "ACC_EXPENSE.APPROVE_DATE"
        '
        'LabelControl2
        '
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(248, 66)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(100, 21)
        Me.LabelControl2.TabIndex = 94
        Me.LabelControl2.Text = "审批日期"
        '
        'CTextEdit1
        '
        Me.CTextEdit1.EnterMoveNextControl = True
        Me.CTextEdit1.Location = New System.Drawing.Point(354, 39)
        Me.CTextEdit1.Name = "CTextEdit1"
        Me.CTextEdit1.Properties.ReadOnly = True
        Me.CTextEdit1.Size = New System.Drawing.Size(120, 21)
        Me.CTextEdit1.TabIndex = 93
        Me.CTextEdit1.Tag = "ACC_EXPENSE.APPROVE_BY"
        '
        'LabelControl9
        '
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl9.Location = New System.Drawing.Point(483, 12)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(100, 21)
        Me.LabelControl9.TabIndex = 91
        Me.LabelControl9.Text = "备注"
        '
        'LabelControl1
        '
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(248, 39)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(100, 21)
        Me.LabelControl1.TabIndex = 92
        Me.LabelControl1.Text = "审批人"
        '
        'CTextEdit4
        '
        Me.CTextEdit4.EnterMoveNextControl = True
        Me.CTextEdit4.Location = New System.Drawing.Point(116, 12)
        Me.CTextEdit4.Name = "CTextEdit4"
        Me.CTextEdit4.Properties.ReadOnly = True
        Me.CTextEdit4.Size = New System.Drawing.Size(120, 21)
        Me.CTextEdit4.TabIndex = 90
        Me.CTextEdit4.Tag = "ACC_EXPENSE.EXPENSE_NO"
        '
        'LabelControl6
        '
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.Location = New System.Drawing.Point(10, 12)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(100, 21)
        Me.LabelControl6.TabIndex = 89
        Me.LabelControl6.Text = "报销单编号"
        '
        'edtCreateBy
        '
        Me.edtCreateBy.EnterMoveNextControl = True
        Me.edtCreateBy.Location = New System.Drawing.Point(116, 39)
        Me.edtCreateBy.Name = "edtCreateBy"
        Me.edtCreateBy.Properties.ReadOnly = True
        Me.edtCreateBy.Size = New System.Drawing.Size(120, 21)
        Me.edtCreateBy.TabIndex = 88
        Me.edtCreateBy.Tag = "ACC_EXPENSE.CREATE_BY"
        '
        'edtCreateDate
        '
        Me.edtCreateDate.EditValue = Nothing
        Me.edtCreateDate.EnterMoveNextControl = True
        Me.edtCreateDate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.edtCreateDate.Location = New System.Drawing.Point(116, 66)
        Me.edtCreateDate.Name = "edtCreateDate"
        Me.edtCreateDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.edtCreateDate.Properties.ReadOnly = True
        Me.edtCreateDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtCreateDate.Size = New System.Drawing.Size(120, 21)
        Me.edtCreateDate.TabIndex = 87
        Me.edtCreateDate.Tag = "ACC_EXPENSE.CREATE_DATE"
        '
        'LabelControl7
        '
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.Location = New System.Drawing.Point(10, 66)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(100, 21)
        Me.LabelControl7.TabIndex = 86
        Me.LabelControl7.Text = "录入日期"
        '
        'LabelControl4
        '
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Location = New System.Drawing.Point(10, 39)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(100, 21)
        Me.LabelControl4.TabIndex = 85
        Me.LabelControl4.Text = "录入人"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnClose.Location = New System.Drawing.Point(702, 588)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(80, 30)
        Me.btnClose.TabIndex = 84
        Me.btnClose.Text = "关闭(&C)"
        '
        'btnADD
        '
        Me.btnADD.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnADD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnADD.Image = CType(resources.GetObject("btnADD.Image"), System.Drawing.Image)
        Me.btnADD.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnADD.Location = New System.Drawing.Point(9, 588)
        Me.btnADD.Name = "btnADD"
        Me.btnADD.Size = New System.Drawing.Size(80, 30)
        Me.btnADD.TabIndex = 105
        Me.btnADD.Text = "新增(&A)"
        '
        'btnDel
        '
        Me.btnDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDel.Image = CType(resources.GetObject("btnDel.Image"), System.Drawing.Image)
        Me.btnDel.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnDel.Location = New System.Drawing.Point(95, 588)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(80, 30)
        Me.btnDel.TabIndex = 106
        Me.btnDel.Text = "删除(&D)"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnSave.Location = New System.Drawing.Point(616, 588)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(80, 30)
        Me.btnSave.TabIndex = 107
        Me.btnSave.Text = "保存(&S)"
        '
        'btnApprove
        '
        Me.btnApprove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnApprove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnApprove.Image = CType(resources.GetObject("btnApprove.Image"), System.Drawing.Image)
        Me.btnApprove.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnApprove.Location = New System.Drawing.Point(444, 588)
        Me.btnApprove.Name = "btnApprove"
        Me.btnApprove.Size = New System.Drawing.Size(80, 30)
        Me.btnApprove.TabIndex = 108
        Me.btnApprove.Text = "审核"
        '
        'LabelControl10
        '
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl10.Location = New System.Drawing.Point(10, 120)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(100, 21)
        Me.LabelControl10.TabIndex = 85
        Me.LabelControl10.Text = "报销人"
        '
        'edtDriver
        '
        Me.edtDriver.EnterMoveNextControl = True
        Me.edtDriver.Location = New System.Drawing.Point(116, 120)
        Me.edtDriver.Name = "edtDriver"
        Me.edtDriver.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtDriver.Size = New System.Drawing.Size(120, 21)
        Me.edtDriver.TabIndex = 109
        Me.edtDriver.Tag = "ACC_EXPENSE.EXPENSE_BY"
        Me.edtDriver.TypeCode = Nothing
        '
        'CButton1
        '
        Me.CButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton1.Location = New System.Drawing.Point(361, 588)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(77, 30)
        Me.CButton1.TabIndex = 110
        Me.CButton1.Text = "去付款"
        '
        'grdCar
        '
        Me.grdCar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdCar.CanExport = True
        Me.grdCar.CanF1Copy = False
        Me.grdCar.CanPrint = False
        Me.grdCar.Location = New System.Drawing.Point(9, 374)
        Me.grdCar.MainView = Me.grvCar
        Me.grdCar.Name = "grdCar"
        Me.grdCar.QuickUpdateView = False
        Me.grdCar.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit2})
        Me.grdCar.Size = New System.Drawing.Size(773, 208)
        Me.grdCar.TabIndex = 111
        Me.grdCar.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvCar})
        '
        'grvCar
        '
        Me.grvCar.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn14, Me.GridColumn12, Me.GridColumn11, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn13})
        Me.grvCar.GridControl = Me.grdCar
        Me.grvCar.Name = "grvCar"
        Me.grvCar.OptionsBehavior.Editable = False
        Me.grvCar.OptionsPrint.AutoWidth = False
        Me.grvCar.OptionsView.ShowGroupPanel = False
        Me.grvCar.OptionsView.ShowViewCaption = True
        Me.grvCar.ViewCaption = "车辆信息"
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.Caption = "客户名称"
        Me.GridColumn14.FieldName = "CUSTOMER"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 0
        Me.GridColumn14.Width = 117
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.Caption = "装车地"
        Me.GridColumn12.FieldName = "POL"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 1
        Me.GridColumn12.Width = 115
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.Caption = "车型"
        Me.GridColumn11.FieldName = "CAR_MODEL"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 2
        Me.GridColumn11.Width = 137
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "VIN"
        Me.GridColumn7.FieldName = "VIN"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 3
        Me.GridColumn7.Width = 202
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "经销商"
        Me.GridColumn8.CustomizationCaption = "DEL"
        Me.GridColumn8.FieldName = "DEL"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 4
        Me.GridColumn8.Width = 235
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.Caption = "完成"
        Me.GridColumn9.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.GridColumn9.FieldName = "B_FINISH"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Width = 50
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckEdit2.ValueChecked = New Decimal(New Integer() {1, 0, 0, 0})
        Me.RepositoryItemCheckEdit2.ValueUnchecked = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.Caption = "损坏"
        Me.GridColumn10.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.GridColumn10.FieldName = "B_DMG"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Width = 51
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.Caption = "备注"
        Me.GridColumn13.FieldName = "DMG_DESC"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Width = 105
        '
        'frmExpenseCar
        '
        Me.ClientSize = New System.Drawing.Size(794, 626)
        Me.Controls.Add(Me.grdCar)
        Me.Controls.Add(Me.CButton1)
        Me.Controls.Add(Me.edtDriver)
        Me.Controls.Add(Me.btnApprove)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnDel)
        Me.Controls.Add(Me.btnADD)
        Me.Controls.Add(Me.CTextEdit3)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.CImageComboBoxEdit2)
        Me.Controls.Add(Me.CImageComboBoxEdit1)
        Me.Controls.Add(Me.grdData)
        Me.Controls.Add(Me.CMemoEdit1)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.CTextEdit2)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.CTextEdit1)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.CTextEdit4)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.edtCreateBy)
        Me.Controls.Add(Me.edtCreateDate)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.btnClose)
        Me.Name = "frmExpenseCar"
        Me.Text = "报销单"
        CType(Me.CTextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CImageComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CImageComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCreateBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCreateDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCreateDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDriver.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdCar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvCar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CTextEdit3 As TMS.GUI.Control.CTextEdit
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPrint As TMS.GUI.Control.CPrintButton
    Friend WithEvents grvData As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents grdData As TMS.GUI.Control.CGridControl
    Friend WithEvents CImageComboBoxEdit2 As TMS.GUI.Control.CImageComboBoxEdit
    Friend WithEvents CImageComboBoxEdit1 As TMS.GUI.Control.CImageComboBoxEdit
    Friend WithEvents CMemoEdit1 As TMS.GUI.Control.CMemoEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CTextEdit2 As TMS.GUI.Control.CTextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CTextEdit1 As TMS.GUI.Control.CTextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CTextEdit4 As TMS.GUI.Control.CTextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents edtCreateBy As TMS.GUI.Control.CTextEdit
    Friend WithEvents edtCreateDate As TMS.GUI.Control.CDateEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnClose As TMS.GUI.Control.CCloseButton
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnADD As TMS.GUI.Control.CAddButton
    Friend WithEvents btnDel As TMS.GUI.Control.CDeleteButton
    Friend WithEvents btnSave As TMS.GUI.Control.CSaveButton
    Friend WithEvents btnApprove As TMS.GUI.Control.CApproveButton
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents edtDriver As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents CButton1 As TMS.GUI.Control.CButton
    Friend WithEvents grdCar As TMS.GUI.Control.CGridControl
    Friend WithEvents grvCar As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn

End Class
