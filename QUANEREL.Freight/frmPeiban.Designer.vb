<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPeiban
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
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.CSaveButton1 = New TMS.GUI.Control.CSaveButton()
        Me.CCloseButton1 = New TMS.GUI.Control.CCloseButton()
        Me.grdList = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemHyperLinkEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit()
        Me.LinkLabel19 = New System.Windows.Forms.LinkLabel()
        Me.edtDriver = New TMS.GUI.Control.CTextEdit()
        Me.edtTruck = New TMS.GUI.Control.CTextEdit()
        Me.CTextEdit1 = New TMS.GUI.Control.CTextEdit()
        Me.CButton1 = New TMS.GUI.Control.CButton()
        Me.CButton2 = New TMS.GUI.Control.CButton()
        Me.CDateEdit1 = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CButton3 = New TMS.GUI.Control.CButton()
        Me.CTextEdit2 = New TMS.GUI.Control.CTextEdit()
        Me.CTextEdit3 = New TMS.GUI.Control.CTextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CDateEdit2 = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.CTextEdit4 = New TMS.GUI.Control.CTextEdit()
        Me.CTextEdit5 = New TMS.GUI.Control.CTextEdit()
        Me.edtGROUP_NAME = New TMS.GUI.Control.CComboBoxEdit()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.CButton4 = New TMS.GUI.Control.CButton()
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDriver.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTruck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtGROUP_NAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CSaveButton1
        '
        Me.CSaveButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CSaveButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.CSaveButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.CSaveButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSaveButton1.Appearance.Options.UseBackColor = True
        Me.CSaveButton1.Appearance.Options.UseBorderColor = True
        Me.CSaveButton1.Appearance.Options.UseForeColor = True
        Me.CSaveButton1.ButtonColor = TMS.GUI.Control.buttonColor.Green
        Me.CSaveButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CSaveButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSaveButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.CSaveButton1.Location = New System.Drawing.Point(477, 389)
        Me.CSaveButton1.Name = "CSaveButton1"
        Me.CSaveButton1.Size = New System.Drawing.Size(80, 30)
        Me.CSaveButton1.TabIndex = 9
        Me.CSaveButton1.Text = "保存(&S)"
        '
        'CCloseButton1
        '
        Me.CCloseButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CCloseButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.CCloseButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.CCloseButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CCloseButton1.Appearance.Options.UseBackColor = True
        Me.CCloseButton1.Appearance.Options.UseBorderColor = True
        Me.CCloseButton1.Appearance.Options.UseForeColor = True
        Me.CCloseButton1.ButtonColor = TMS.GUI.Control.buttonColor.Gray
        Me.CCloseButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CCloseButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCloseButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.CCloseButton1.Location = New System.Drawing.Point(670, 389)
        Me.CCloseButton1.Name = "CCloseButton1"
        Me.CCloseButton1.Size = New System.Drawing.Size(80, 30)
        Me.CCloseButton1.TabIndex = 10
        Me.CCloseButton1.Text = "关闭(&C)"
        '
        'grdList
        '
        Me.grdList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdList.BizType = ""
        Me.grdList.CanExport = True
        Me.grdList.CanF1Copy = False
        Me.grdList.CanPrint = False
        Me.grdList.Location = New System.Drawing.Point(12, 69)
        Me.grdList.MainView = Me.GridView1
        Me.grdList.Name = "grdList"
        Me.grdList.QuickUpdateView = False
        Me.grdList.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemHyperLinkEdit1})
        Me.grdList.RowStyleField = ""
        Me.grdList.ShowOdd = True
        Me.grdList.ShowRowNumber = True
        Me.grdList.Size = New System.Drawing.Size(751, 261)
        Me.grdList.TabIndex = 11
        Me.grdList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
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
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7})
        Me.GridView1.GridControl = Me.grdList
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.IndicatorWidth = 40
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 28
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "VIN"
        Me.GridColumn1.FieldName = "VIN"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "装车地"
        Me.GridColumn2.FieldName = "POL"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "目的地"
        Me.GridColumn3.FieldName = "DEL"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 3
        Me.GridColumn3.Width = 142
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "客户"
        Me.GridColumn4.FieldName = "CUSTOMER"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "品牌"
        Me.GridColumn5.FieldName = "BRAND"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 64
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "车型"
        Me.GridColumn6.FieldName = "CAR_MODEL"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        Me.GridColumn6.Width = 101
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "代收运费"
        Me.GridColumn7.FieldName = "SP_REMARK"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        Me.GridColumn7.Width = 93
        '
        'RepositoryItemHyperLinkEdit1
        '
        Me.RepositoryItemHyperLinkEdit1.AutoHeight = False
        Me.RepositoryItemHyperLinkEdit1.Caption = "选择分段"
        Me.RepositoryItemHyperLinkEdit1.Name = "RepositoryItemHyperLinkEdit1"
        '
        'LinkLabel19
        '
        Me.LinkLabel19.AutoSize = True
        Me.LinkLabel19.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel19.Location = New System.Drawing.Point(27, 16)
        Me.LinkLabel19.Name = "LinkLabel19"
        Me.LinkLabel19.Size = New System.Drawing.Size(56, 17)
        Me.LinkLabel19.TabIndex = 152
        Me.LinkLabel19.TabStop = True
        Me.LinkLabel19.Text = "选择司机"
        '
        'edtDriver
        '
        Me.edtDriver.EnterMoveNextControl = True
        Me.edtDriver.Location = New System.Drawing.Point(89, 12)
        Me.edtDriver.Name = "edtDriver"
        Me.edtDriver.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.edtDriver.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtDriver.Properties.Appearance.Options.UseBackColor = True
        Me.edtDriver.Properties.Appearance.Options.UseForeColor = True
        Me.edtDriver.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtDriver.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtDriver.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtDriver.Properties.NullValuePrompt = "司机姓名"
        Me.edtDriver.Properties.NullValuePromptShowForEmptyValue = True
        Me.edtDriver.Size = New System.Drawing.Size(80, 23)
        Me.edtDriver.TabIndex = 158
        Me.edtDriver.Tag = "IFM_JOB_TRANS.DRIVER"
        '
        'edtTruck
        '
        Me.edtTruck.EditValue = ""
        Me.edtTruck.EnterMoveNextControl = True
        Me.edtTruck.Location = New System.Drawing.Point(89, 42)
        Me.edtTruck.Name = "edtTruck"
        Me.edtTruck.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtTruck.Properties.Appearance.Options.UseForeColor = True
        Me.edtTruck.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtTruck.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtTruck.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtTruck.Properties.NullValuePrompt = "车牌号"
        Me.edtTruck.Properties.NullValuePromptShowForEmptyValue = True
        Me.edtTruck.Size = New System.Drawing.Size(80, 23)
        Me.edtTruck.TabIndex = 159
        Me.edtTruck.Tag = "IFM_JOB_TRANS.TRUCK_NO"
        '
        'CTextEdit1
        '
        Me.CTextEdit1.EditValue = ""
        Me.CTextEdit1.EnterMoveNextControl = True
        Me.CTextEdit1.Location = New System.Drawing.Point(175, 42)
        Me.CTextEdit1.Name = "CTextEdit1"
        Me.CTextEdit1.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CTextEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.CTextEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit1.Properties.NullValuePrompt = "小程序注册号"
        Me.CTextEdit1.Properties.NullValuePromptShowForEmptyValue = True
        Me.CTextEdit1.Properties.ReadOnly = True
        Me.CTextEdit1.Size = New System.Drawing.Size(80, 23)
        Me.CTextEdit1.TabIndex = 162
        Me.CTextEdit1.Tag = "IFM_JOB_TRANS.APP_USER_ID"
        '
        'CButton1
        '
        Me.CButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton1.Appearance.BackColor = System.Drawing.Color.Gold
        Me.CButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.CButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton1.Appearance.Options.UseBackColor = True
        Me.CButton1.Appearance.Options.UseBorderColor = True
        Me.CButton1.Appearance.Options.UseForeColor = True
        Me.CButton1.ButtonColor = TMS.GUI.Control.buttonColor.Yellow
        Me.CButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton1.Location = New System.Drawing.Point(12, 389)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(146, 30)
        Me.CButton1.TabIndex = 164
        Me.CButton1.Text = "加入配板"
        '
        'CButton2
        '
        Me.CButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CButton2.Appearance.BackColor = System.Drawing.Color.Gold
        Me.CButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.CButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton2.Appearance.Options.UseBackColor = True
        Me.CButton2.Appearance.Options.UseBorderColor = True
        Me.CButton2.Appearance.Options.UseForeColor = True
        Me.CButton2.ButtonColor = TMS.GUI.Control.buttonColor.Yellow
        Me.CButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton2.Location = New System.Drawing.Point(563, 389)
        Me.CButton2.Name = "CButton2"
        Me.CButton2.Size = New System.Drawing.Size(101, 30)
        Me.CButton2.TabIndex = 165
        Me.CButton2.Text = "发送指令"
        '
        'CDateEdit1
        '
        Me.CDateEdit1.EditValue = Nothing
        Me.CDateEdit1.EnterMoveNextControl = True
        Me.CDateEdit1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.CDateEdit1.Location = New System.Drawing.Point(441, 42)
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
        Me.CDateEdit1.Size = New System.Drawing.Size(107, 23)
        Me.CDateEdit1.TabIndex = 166
        Me.CDateEdit1.Tag = "IFM_JOB_TRANS.TRANS_DATE"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(379, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 17)
        Me.Label1.TabIndex = 167
        Me.Label1.Text = "发运日期"
        '
        'CButton3
        '
        Me.CButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton3.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton3.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton3.Appearance.Options.UseBackColor = True
        Me.CButton3.Appearance.Options.UseBorderColor = True
        Me.CButton3.Appearance.Options.UseForeColor = True
        Me.CButton3.ButtonColor = TMS.GUI.Control.buttonColor.Default
        Me.CButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton3.Location = New System.Drawing.Point(164, 395)
        Me.CButton3.Name = "CButton3"
        Me.CButton3.Size = New System.Drawing.Size(75, 23)
        Me.CButton3.TabIndex = 168
        Me.CButton3.Text = "移出配板"
        '
        'CTextEdit2
        '
        Me.CTextEdit2.EditValue = ""
        Me.CTextEdit2.EnterMoveNextControl = True
        Me.CTextEdit2.Location = New System.Drawing.Point(175, 12)
        Me.CTextEdit2.Name = "CTextEdit2"
        Me.CTextEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit2.Properties.NullValuePrompt = "派车单号"
        Me.CTextEdit2.Properties.NullValuePromptShowForEmptyValue = True
        Me.CTextEdit2.Properties.ReadOnly = True
        Me.CTextEdit2.Size = New System.Drawing.Size(180, 23)
        Me.CTextEdit2.TabIndex = 169
        Me.CTextEdit2.Tag = "IFM_JOB_TRANS.TRANS_NO"
        '
        'CTextEdit3
        '
        Me.CTextEdit3.EditValue = ""
        Me.CTextEdit3.EnterMoveNextControl = True
        Me.CTextEdit3.Location = New System.Drawing.Point(554, 42)
        Me.CTextEdit3.Name = "CTextEdit3"
        Me.CTextEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit3.Properties.NullValuePrompt = "车牌号"
        Me.CTextEdit3.Properties.NullValuePromptShowForEmptyValue = True
        Me.CTextEdit3.Properties.ReadOnly = True
        Me.CTextEdit3.Size = New System.Drawing.Size(89, 23)
        Me.CTextEdit3.TabIndex = 170
        Me.CTextEdit3.Tag = "IFM_JOB_TRANS.STATUS"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(379, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 17)
        Me.Label2.TabIndex = 172
        Me.Label2.Text = "创建日期"
        '
        'CDateEdit2
        '
        Me.CDateEdit2.EditValue = Nothing
        Me.CDateEdit2.EnterMoveNextControl = True
        Me.CDateEdit2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.CDateEdit2.Location = New System.Drawing.Point(441, 12)
        Me.CDateEdit2.Name = "CDateEdit2"
        Me.CDateEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CDateEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.CDateEdit2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CDateEdit2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CDateEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CDateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleRight, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.CDateEdit2.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.CDateEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.CDateEdit2.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.CDateEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.CDateEdit2.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.CDateEdit2.Properties.ReadOnly = True
        Me.CDateEdit2.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CDateEdit2.Size = New System.Drawing.Size(107, 23)
        Me.CDateEdit2.TabIndex = 171
        Me.CDateEdit2.Tag = "IFM_JOB_TRANS.CREATE_DATE"
        '
        'CTextEdit4
        '
        Me.CTextEdit4.EditValue = ""
        Me.CTextEdit4.EnterMoveNextControl = True
        Me.CTextEdit4.Location = New System.Drawing.Point(554, 12)
        Me.CTextEdit4.Name = "CTextEdit4"
        Me.CTextEdit4.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit4.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit4.Properties.NullValuePrompt = "创建人"
        Me.CTextEdit4.Properties.NullValuePromptShowForEmptyValue = True
        Me.CTextEdit4.Properties.ReadOnly = True
        Me.CTextEdit4.Size = New System.Drawing.Size(89, 23)
        Me.CTextEdit4.TabIndex = 173
        Me.CTextEdit4.Tag = "IFM_JOB_TRANS.CREATE_BY"
        '
        'CTextEdit5
        '
        Me.CTextEdit5.EditValue = ""
        Me.CTextEdit5.EnterMoveNextControl = True
        Me.CTextEdit5.Location = New System.Drawing.Point(12, 343)
        Me.CTextEdit5.Name = "CTextEdit5"
        Me.CTextEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit5.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit5.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit5.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit5.Properties.NullValuePrompt = "备注"
        Me.CTextEdit5.Properties.NullValuePromptShowForEmptyValue = True
        Me.CTextEdit5.Size = New System.Drawing.Size(751, 23)
        Me.CTextEdit5.TabIndex = 175
        Me.CTextEdit5.Tag = "IFM_JOB_TRANS.REMARK"
        '
        'edtGROUP_NAME
        '
        Me.edtGROUP_NAME.EnterMoveNextControl = True
        Me.edtGROUP_NAME.Location = New System.Drawing.Point(261, 42)
        Me.edtGROUP_NAME.Name = "edtGROUP_NAME"
        Me.edtGROUP_NAME.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtGROUP_NAME.Properties.Appearance.Options.UseForeColor = True
        Me.edtGROUP_NAME.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtGROUP_NAME.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtGROUP_NAME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtGROUP_NAME.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleRight, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.edtGROUP_NAME.Properties.NullValuePrompt = "承运单位"
        Me.edtGROUP_NAME.Properties.NullValuePromptShowForEmptyValue = True
        Me.edtGROUP_NAME.Properties.ReadOnly = True
        Me.edtGROUP_NAME.Size = New System.Drawing.Size(94, 23)
        Me.edtGROUP_NAME.TabIndex = 177
        Me.edtGROUP_NAME.Tag = "IFM_JOB_TRANS.GROUP_NAME"
        Me.edtGROUP_NAME.TypeCode = "TS_SUPPLIER"
        '
        'AlertControl1
        '
        Me.AlertControl1.AllowHotTrack = False
        Me.AlertControl1.AppearanceText.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.AlertControl1.AppearanceText.Options.UseFont = True
        Me.AlertControl1.AutoFormDelay = 1500
        Me.AlertControl1.FormDisplaySpeed = CType(0, DevExpress.XtraBars.Alerter.AlertFormDisplaySpeed)
        Me.AlertControl1.FormLocation = CType(2, DevExpress.XtraBars.Alerter.AlertFormLocation)
        Me.AlertControl1.FormMaxCount = 3
        Me.AlertControl1.FormShowingEffect = CType(1, DevExpress.XtraBars.Alerter.AlertFormShowingEffect)
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.AlertControl1.ShowPinButton = False
        '
        'CButton4
        '
        Me.CButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.CButton4.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.CButton4.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton4.Appearance.Options.UseBackColor = True
        Me.CButton4.Appearance.Options.UseBorderColor = True
        Me.CButton4.Appearance.Options.UseForeColor = True
        Me.CButton4.ButtonColor = TMS.GUI.Control.buttonColor.Gray
        Me.CButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton4.Location = New System.Drawing.Point(245, 396)
        Me.CButton4.Name = "CButton4"
        Me.CButton4.Size = New System.Drawing.Size(110, 23)
        Me.CButton4.TabIndex = 178
        Me.CButton4.Text = "删除整个配板"
        '
        'frmPeiban
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(767, 431)
        Me.Controls.Add(Me.CButton4)
        Me.Controls.Add(Me.edtGROUP_NAME)
        Me.Controls.Add(Me.CTextEdit5)
        Me.Controls.Add(Me.CTextEdit4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CDateEdit2)
        Me.Controls.Add(Me.CTextEdit3)
        Me.Controls.Add(Me.CTextEdit2)
        Me.Controls.Add(Me.CButton3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CDateEdit1)
        Me.Controls.Add(Me.CButton2)
        Me.Controls.Add(Me.CButton1)
        Me.Controls.Add(Me.CTextEdit1)
        Me.Controls.Add(Me.edtDriver)
        Me.Controls.Add(Me.edtTruck)
        Me.Controls.Add(Me.LinkLabel19)
        Me.Controls.Add(Me.grdList)
        Me.Controls.Add(Me.CCloseButton1)
        Me.Controls.Add(Me.CSaveButton1)
        Me.MaximizeBox = False
        Me.Name = "frmPeiban"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "配板指令"
        Me.TopMost = True
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDriver.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTruck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtGROUP_NAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CSaveButton1 As TMS.GUI.Control.CSaveButton
    Friend WithEvents CCloseButton1 As TMS.GUI.Control.CCloseButton
    Friend WithEvents grdList As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LinkLabel19 As System.Windows.Forms.LinkLabel
    Friend WithEvents edtDriver As TMS.GUI.Control.CTextEdit
    Friend WithEvents edtTruck As TMS.GUI.Control.CTextEdit
    Friend WithEvents CTextEdit1 As TMS.GUI.Control.CTextEdit
    Friend WithEvents CButton1 As TMS.GUI.Control.CButton
    Friend WithEvents CButton2 As TMS.GUI.Control.CButton
    Friend WithEvents CDateEdit1 As TMS.GUI.Control.CDateEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CButton3 As TMS.GUI.Control.CButton
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CTextEdit2 As TMS.GUI.Control.CTextEdit
    Friend WithEvents CTextEdit3 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CDateEdit2 As TMS.GUI.Control.CDateEdit
    Friend WithEvents CTextEdit4 As TMS.GUI.Control.CTextEdit
    Friend WithEvents CTextEdit5 As TMS.GUI.Control.CTextEdit
    Friend WithEvents edtGROUP_NAME As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents RepositoryItemHyperLinkEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CButton4 As TMS.GUI.Control.CButton
End Class
