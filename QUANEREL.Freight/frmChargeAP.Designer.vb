<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChargeAP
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmChargeAP))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.grdData = New TMS.GUI.Control.CGridControl(Me.components)
        Me.grvData = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.repDel = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.repVIN = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.repSel = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.repChargeCode = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.CButton2 = New TMS.GUI.Control.CButton()
        Me.CSaveButton1 = New TMS.GUI.Control.CSaveButton()
        Me.CCloseButton1 = New TMS.GUI.Control.CCloseButton()
        Me.CButton1 = New TMS.GUI.Control.CButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CButton12 = New TMS.GUI.Control.CButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CButton11 = New TMS.GUI.Control.CButton()
        Me.CButton10 = New TMS.GUI.Control.CButton()
        Me.CButton9 = New TMS.GUI.Control.CButton()
        Me.CButton8 = New TMS.GUI.Control.CButton()
        Me.CButton7 = New TMS.GUI.Control.CButton()
        Me.CButton6 = New TMS.GUI.Control.CButton()
        Me.CButton5 = New TMS.GUI.Control.CButton()
        Me.CButton4 = New TMS.GUI.Control.CButton()
        Me.CButton3 = New TMS.GUI.Control.CButton()
        Me.edtNo = New TMS.GUI.Control.CTextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.edtTRUCK_SEQ = New TMS.GUI.Control.CComboBoxEdit()
        Me.edtdriver2 = New TMS.GUI.Control.CComboBoxEdit()
        Me.edtdriver1 = New TMS.GUI.Control.CComboBoxEdit()
        Me.edtTruck = New TMS.GUI.Control.CTextEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.edtDElHome = New TMS.GUI.Control.CComboBoxEdit()
        Me.edtPol = New TMS.GUI.Control.CComboBoxEdit()
        Me.CTextEdit7 = New TMS.GUI.Control.CTextEdit()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CComboBoxEdit1 = New TMS.GUI.Control.CComboBoxEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repDel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repVIN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repSel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repChargeCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.edtNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTRUCK_SEQ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtdriver2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtdriver1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTruck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDElHome.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtPol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdData
        '
        Me.grdData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdData.CanExport = True
        Me.grdData.CanF1Copy = False
        Me.grdData.CanPrint = False
        Me.grdData.Location = New System.Drawing.Point(2, 208)
        Me.grdData.MainView = Me.grvData
        Me.grdData.Name = "grdData"
        Me.grdData.QuickUpdateView = False
        Me.grdData.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.repSel, Me.repChargeCode, Me.repDel, Me.repVIN})
        Me.grdData.Size = New System.Drawing.Size(630, 304)
        Me.grdData.TabIndex = 0
        Me.grdData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvData})
        '
        'grvData
        '
        Me.grvData.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn7, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn6, Me.GridColumn1, Me.GridColumn5})
        Me.grvData.GridControl = Me.grdData
        Me.grvData.Name = "grvData"
        Me.grvData.OptionsNavigation.AutoFocusNewRow = True
        Me.grvData.OptionsPrint.AutoWidth = False
        Me.grvData.OptionsView.ColumnAutoWidth = False
        Me.grvData.OptionsView.ShowGroupPanel = False
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "费用名称"
        Me.GridColumn7.FieldName = "CHARGE_NAME"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 0
        Me.GridColumn7.Width = 109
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
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "收款方/经销店"
        Me.GridColumn3.ColumnEdit = Me.repDel
        Me.GridColumn3.FieldName = "AP_ACCOUNTS_NAME"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 136
        '
        'repDel
        '
        Me.repDel.AutoHeight = False
        Me.repDel.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repDel.Name = "repDel"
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
        Me.GridColumn4.Width = 145
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "VIN"
        Me.GridColumn6.ColumnEdit = Me.repVIN
        Me.GridColumn6.FieldName = "VIN"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 4
        Me.GridColumn6.Width = 140
        '
        'repVIN
        '
        Me.repVIN.AutoHeight = False
        Me.repVIN.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repVIN.Name = "repVIN"
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "录入人"
        Me.GridColumn1.FieldName = "CREATE_BY"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Width = 93
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "录入时间"
        Me.GridColumn5.FieldName = "CREATE_DATE"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Width = 86
        '
        'repSel
        '
        Me.repSel.AutoHeight = False
        Me.repSel.Name = "repSel"
        Me.repSel.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.repSel.ValueChecked = New Decimal(New Integer() {1, 0, 0, 0})
        Me.repSel.ValueUnchecked = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'repChargeCode
        '
        Me.repChargeCode.AutoHeight = False
        Me.repChargeCode.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repChargeCode.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CHARGE_CODE", 30, "代码"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CHARGE_NAME", 50, "名称")})
        Me.repChargeCode.Name = "repChargeCode"
        '
        'CButton2
        '
        Me.CButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton2.Location = New System.Drawing.Point(12, 518)
        Me.CButton2.Name = "CButton2"
        Me.CButton2.Size = New System.Drawing.Size(75, 30)
        Me.CButton2.TabIndex = 7
        Me.CButton2.Text = "删除"
        '
        'CSaveButton1
        '
        Me.CSaveButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CSaveButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSaveButton1.Image = CType(resources.GetObject("CSaveButton1.Image"), System.Drawing.Image)
        Me.CSaveButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.CSaveButton1.Location = New System.Drawing.Point(466, 518)
        Me.CSaveButton1.Name = "CSaveButton1"
        Me.CSaveButton1.Size = New System.Drawing.Size(80, 30)
        Me.CSaveButton1.TabIndex = 8
        Me.CSaveButton1.Text = "保存(&S)"
        '
        'CCloseButton1
        '
        Me.CCloseButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CCloseButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCloseButton1.Image = CType(resources.GetObject("CCloseButton1.Image"), System.Drawing.Image)
        Me.CCloseButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.CCloseButton1.Location = New System.Drawing.Point(552, 518)
        Me.CCloseButton1.Name = "CCloseButton1"
        Me.CCloseButton1.Size = New System.Drawing.Size(80, 30)
        Me.CCloseButton1.TabIndex = 9
        Me.CCloseButton1.Text = "关闭(&C)"
        '
        'CButton1
        '
        Me.CButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton1.Location = New System.Drawing.Point(11, 20)
        Me.CButton1.Margin = New System.Windows.Forms.Padding(8)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(75, 30)
        Me.CButton1.TabIndex = 10
        Me.CButton1.Text = "桥经费"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CButton12)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.CButton11)
        Me.GroupBox1.Controls.Add(Me.CButton10)
        Me.GroupBox1.Controls.Add(Me.CButton9)
        Me.GroupBox1.Controls.Add(Me.CButton8)
        Me.GroupBox1.Controls.Add(Me.CButton7)
        Me.GroupBox1.Controls.Add(Me.CButton6)
        Me.GroupBox1.Controls.Add(Me.CButton5)
        Me.GroupBox1.Controls.Add(Me.CButton4)
        Me.GroupBox1.Controls.Add(Me.CButton3)
        Me.GroupBox1.Controls.Add(Me.CButton1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 92)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(615, 110)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "新增费用"
        '
        'CButton12
        '
        Me.CButton12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton12.Location = New System.Drawing.Point(466, 66)
        Me.CButton12.Margin = New System.Windows.Forms.Padding(8)
        Me.CButton12.Name = "CButton12"
        Me.CButton12.Size = New System.Drawing.Size(75, 30)
        Me.CButton12.TabIndex = 21
        Me.CButton12.Text = "罚款"
        Me.CButton12.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(478, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 14)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "点击按钮新增费用"
        '
        'CButton11
        '
        Me.CButton11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton11.Location = New System.Drawing.Point(375, 66)
        Me.CButton11.Margin = New System.Windows.Forms.Padding(8)
        Me.CButton11.Name = "CButton11"
        Me.CButton11.Size = New System.Drawing.Size(75, 30)
        Me.CButton11.TabIndex = 19
        Me.CButton11.Text = "其他费用"
        '
        'CButton10
        '
        Me.CButton10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton10.Location = New System.Drawing.Point(375, 20)
        Me.CButton10.Margin = New System.Windows.Forms.Padding(8)
        Me.CButton10.Name = "CButton10"
        Me.CButton10.Size = New System.Drawing.Size(75, 30)
        Me.CButton10.TabIndex = 18
        Me.CButton10.Text = "丢单小费"
        '
        'CButton9
        '
        Me.CButton9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton9.Location = New System.Drawing.Point(284, 66)
        Me.CButton9.Margin = New System.Windows.Forms.Padding(8)
        Me.CButton9.Name = "CButton9"
        Me.CButton9.Size = New System.Drawing.Size(75, 30)
        Me.CButton9.TabIndex = 17
        Me.CButton9.Text = "异地费"
        '
        'CButton8
        '
        Me.CButton8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton8.Location = New System.Drawing.Point(102, 66)
        Me.CButton8.Margin = New System.Windows.Forms.Padding(8)
        Me.CButton8.Name = "CButton8"
        Me.CButton8.Size = New System.Drawing.Size(75, 30)
        Me.CButton8.TabIndex = 16
        Me.CButton8.Text = "加油费"
        '
        'CButton7
        '
        Me.CButton7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton7.Location = New System.Drawing.Point(193, 66)
        Me.CButton7.Margin = New System.Windows.Forms.Padding(8)
        Me.CButton7.Name = "CButton7"
        Me.CButton7.Size = New System.Drawing.Size(75, 30)
        Me.CButton7.TabIndex = 15
        Me.CButton7.Text = "停车费"
        '
        'CButton6
        '
        Me.CButton6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton6.Location = New System.Drawing.Point(11, 66)
        Me.CButton6.Margin = New System.Windows.Forms.Padding(8)
        Me.CButton6.Name = "CButton6"
        Me.CButton6.Size = New System.Drawing.Size(75, 30)
        Me.CButton6.TabIndex = 14
        Me.CButton6.Text = "伙食补贴"
        '
        'CButton5
        '
        Me.CButton5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton5.Location = New System.Drawing.Point(102, 20)
        Me.CButton5.Margin = New System.Windows.Forms.Padding(8)
        Me.CButton5.Name = "CButton5"
        Me.CButton5.Size = New System.Drawing.Size(75, 30)
        Me.CButton5.TabIndex = 13
        Me.CButton5.Text = "交车费"
        '
        'CButton4
        '
        Me.CButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton4.Location = New System.Drawing.Point(284, 20)
        Me.CButton4.Margin = New System.Windows.Forms.Padding(8)
        Me.CButton4.Name = "CButton4"
        Me.CButton4.Size = New System.Drawing.Size(75, 30)
        Me.CButton4.TabIndex = 12
        Me.CButton4.Text = "洗车费"
        '
        'CButton3
        '
        Me.CButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton3.Location = New System.Drawing.Point(193, 20)
        Me.CButton3.Margin = New System.Windows.Forms.Padding(8)
        Me.CButton3.Name = "CButton3"
        Me.CButton3.Size = New System.Drawing.Size(75, 30)
        Me.CButton3.TabIndex = 11
        Me.CButton3.Text = "带路费"
        '
        'edtNo
        '
        Me.edtNo.EnterMoveNextControl = True
        Me.edtNo.Location = New System.Drawing.Point(117, 11)
        Me.edtNo.Name = "edtNo"
        Me.edtNo.Properties.ReadOnly = True
        Me.edtNo.Size = New System.Drawing.Size(118, 21)
        Me.edtNo.TabIndex = 12
        Me.edtNo.Tag = "IFM_JOB_TRANS.TRANS_NO"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(28, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 14)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "派车单号"
        '
        'edtTRUCK_SEQ
        '
        Me.edtTRUCK_SEQ.EnterMoveNextControl = True
        Me.edtTRUCK_SEQ.Location = New System.Drawing.Point(117, 38)
        Me.edtTRUCK_SEQ.Name = "edtTRUCK_SEQ"
        Me.edtTRUCK_SEQ.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.edtTRUCK_SEQ.Properties.ReadOnly = True
        Me.edtTRUCK_SEQ.Size = New System.Drawing.Size(35, 21)
        Me.edtTRUCK_SEQ.TabIndex = 58
        Me.edtTRUCK_SEQ.Tag = "IFM_JOB_TRANS.TRUCK_SEQ"
        Me.edtTRUCK_SEQ.TypeCode = Nothing
        '
        'edtdriver2
        '
        Me.edtdriver2.EnterMoveNextControl = True
        Me.edtdriver2.Location = New System.Drawing.Point(308, 38)
        Me.edtdriver2.Name = "edtdriver2"
        Me.edtdriver2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.edtdriver2.Properties.ReadOnly = True
        Me.edtdriver2.Size = New System.Drawing.Size(86, 21)
        Me.edtdriver2.TabIndex = 56
        Me.edtdriver2.Tag = "IFM_JOB_TRANS.DRIVER_F"
        Me.edtdriver2.TypeCode = Nothing
        '
        'edtdriver1
        '
        Me.edtdriver1.EnterMoveNextControl = True
        Me.edtdriver1.Location = New System.Drawing.Point(308, 11)
        Me.edtdriver1.Name = "edtdriver1"
        Me.edtdriver1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "", Nothing, Nothing, True)})
        Me.edtdriver1.Properties.ReadOnly = True
        Me.edtdriver1.Size = New System.Drawing.Size(86, 21)
        Me.edtdriver1.TabIndex = 57
        Me.edtdriver1.Tag = "IFM_JOB_TRANS.DRIVER"
        Me.edtdriver1.TypeCode = Nothing
        '
        'edtTruck
        '
        Me.edtTruck.EditValue = "车牌号"
        Me.edtTruck.EnterMoveNextControl = True
        Me.edtTruck.Location = New System.Drawing.Point(155, 38)
        Me.edtTruck.Name = "edtTruck"
        Me.edtTruck.Properties.ReadOnly = True
        Me.edtTruck.Size = New System.Drawing.Size(80, 21)
        Me.edtTruck.TabIndex = 54
        Me.edtTruck.Tag = "IFM_JOB_TRANS.TRUCK_NO"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(253, 38)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 21)
        Me.Label8.TabIndex = 53
        Me.Label8.Text = "副驾驶"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(251, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 21)
        Me.Label5.TabIndex = 52
        Me.Label5.Text = "主驾驶"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(28, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 21)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "车号"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtDElHome
        '
        Me.edtDElHome.EnterMoveNextControl = True
        Me.edtDElHome.Location = New System.Drawing.Point(507, 38)
        Me.edtDElHome.Name = "edtDElHome"
        Me.edtDElHome.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject4, "", Nothing, Nothing, True)})
        Me.edtDElHome.Properties.ReadOnly = True
        Me.edtDElHome.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.edtDElHome.Size = New System.Drawing.Size(120, 21)
        Me.edtDElHome.TabIndex = 68
        Me.edtDElHome.Tag = "IFM_JOB_TRANS.DEL_HOME"
        Me.edtDElHome.TypeCode = Nothing
        '
        'edtPol
        '
        Me.edtPol.EnterMoveNextControl = True
        Me.edtPol.Location = New System.Drawing.Point(507, 11)
        Me.edtPol.Name = "edtPol"
        Me.edtPol.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, "", Nothing, Nothing, True)})
        Me.edtPol.Properties.ReadOnly = True
        Me.edtPol.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.edtPol.Size = New System.Drawing.Size(120, 21)
        Me.edtPol.TabIndex = 69
        Me.edtPol.Tag = "IFM_JOB_TRANS.POL"
        Me.edtPol.TypeCode = Nothing
        '
        'CTextEdit7
        '
        Me.CTextEdit7.EnterMoveNextControl = True
        Me.CTextEdit7.Location = New System.Drawing.Point(507, 65)
        Me.CTextEdit7.Name = "CTextEdit7"
        Me.CTextEdit7.Properties.ReadOnly = True
        Me.CTextEdit7.Size = New System.Drawing.Size(120, 21)
        Me.CTextEdit7.TabIndex = 67
        Me.CTextEdit7.Tag = "IFM_JOB_TRANS.METERS_ALL"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(400, 65)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 21)
        Me.Label18.TabIndex = 65
        Me.Label18.Text = "合计里程"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(400, 38)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 21)
        Me.Label15.TabIndex = 66
        Me.Label15.Text = "终到地"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(401, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 21)
        Me.Label6.TabIndex = 64
        Me.Label6.Text = "始发地"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CComboBoxEdit1
        '
        Me.CComboBoxEdit1.EnterMoveNextControl = True
        Me.CComboBoxEdit1.Location = New System.Drawing.Point(117, 65)
        Me.CComboBoxEdit1.Name = "CComboBoxEdit1"
        Me.CComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject6, "", Nothing, Nothing, True)})
        Me.CComboBoxEdit1.Properties.ReadOnly = True
        Me.CComboBoxEdit1.Size = New System.Drawing.Size(277, 21)
        Me.CComboBoxEdit1.TabIndex = 71
        Me.CComboBoxEdit1.Tag = "IFM_JOB_TRANS.DEL"
        Me.CComboBoxEdit1.TypeCode = Nothing
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(28, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 21)
        Me.Label4.TabIndex = 70
        Me.Label4.Text = "经销店"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmChargeAP
        '
        Me.ClientSize = New System.Drawing.Size(635, 554)
        Me.Controls.Add(Me.CComboBoxEdit1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.edtDElHome)
        Me.Controls.Add(Me.edtTRUCK_SEQ)
        Me.Controls.Add(Me.edtPol)
        Me.Controls.Add(Me.edtdriver2)
        Me.Controls.Add(Me.edtdriver1)
        Me.Controls.Add(Me.CTextEdit7)
        Me.Controls.Add(Me.edtTruck)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.edtNo)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CCloseButton1)
        Me.Controls.Add(Me.CSaveButton1)
        Me.Controls.Add(Me.CButton2)
        Me.Controls.Add(Me.grdData)
        Me.LookAndFeel.SkinName = "Lilian"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.Name = "frmChargeAP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "编辑费用"
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repDel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repVIN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repSel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repChargeCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.edtNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTRUCK_SEQ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtdriver2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtdriver1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTruck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDElHome.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtPol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdData As TMS.GUI.Control.CGridControl
    Friend WithEvents grvData As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents repSel As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CButton2 As TMS.GUI.Control.CButton
    Friend WithEvents CSaveButton1 As TMS.GUI.Control.CSaveButton
    Friend WithEvents CCloseButton1 As TMS.GUI.Control.CCloseButton
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents repChargeCode As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CButton1 As TMS.GUI.Control.CButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CButton11 As TMS.GUI.Control.CButton
    Friend WithEvents CButton10 As TMS.GUI.Control.CButton
    Friend WithEvents CButton9 As TMS.GUI.Control.CButton
    Friend WithEvents CButton8 As TMS.GUI.Control.CButton
    Friend WithEvents CButton7 As TMS.GUI.Control.CButton
    Friend WithEvents CButton6 As TMS.GUI.Control.CButton
    Friend WithEvents CButton5 As TMS.GUI.Control.CButton
    Friend WithEvents CButton4 As TMS.GUI.Control.CButton
    Friend WithEvents CButton3 As TMS.GUI.Control.CButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents edtNo As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents edtTRUCK_SEQ As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents edtdriver2 As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents edtdriver1 As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents edtTruck As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents edtDElHome As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents edtPol As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents CTextEdit7 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CComboBoxEdit1 As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents repDel As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents repVIN As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents CButton12 As TMS.GUI.Control.CButton
End Class
