Partial Class frmEasyPlan
    Inherits TMS.GUI.Control.CBaseForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Me.edtBrand = New TMS.GUI.Control.CTextEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.edtMetersZ = New TMS.GUI.Control.CTextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnSend = New TMS.GUI.Control.CButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.edtPol = New TMS.GUI.Control.CTextEdit
        Me.lblRefreshTruck = New System.Windows.Forms.LinkLabel
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.edtDriver = New TMS.GUI.Control.CTextEdit
        Me.edtTruck = New TMS.GUI.Control.CTextEdit
        Me.edtGROUP_NAME = New TMS.GUI.Control.CComboBoxEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.edtCarNum = New TMS.GUI.Control.CTextEdit
        Me.Label10 = New DevExpress.XtraEditors.LabelControl
        Me.chkToday = New TMS.GUI.Control.CCheckEdit
        Me.chkDate = New TMS.GUI.Control.CCheckEdit
        Me.edtDateSel = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.chkZheng = New TMS.GUI.Control.CCheckEdit
        Me.chkPin = New TMS.GUI.Control.CCheckEdit
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lbCustomer3 = New System.Windows.Forms.Label
        Me.lkCustomer3 = New System.Windows.Forms.LinkLabel
        Me.lbCustomer2 = New System.Windows.Forms.Label
        Me.lkCustomer2 = New System.Windows.Forms.LinkLabel
        Me.lbCustomer1 = New System.Windows.Forms.Label
        Me.lkCustomer1 = New System.Windows.Forms.LinkLabel
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.edtDel1 = New TMS.GUI.Control.CTextEdit
        Me.edtDel2 = New TMS.GUI.Control.CTextEdit
        Me.edtDel3 = New TMS.GUI.Control.CTextEdit
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.edtNum3 = New TMS.GUI.Control.CTextEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.edtPol3 = New TMS.GUI.Control.CTextEdit
        Me.Label19 = New System.Windows.Forms.Label
        Me.edtBrand3 = New TMS.GUI.Control.CTextEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.edtNum2 = New TMS.GUI.Control.CTextEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.edtPol2 = New TMS.GUI.Control.CTextEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.edtBrand2 = New TMS.GUI.Control.CTextEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.edtNum1 = New TMS.GUI.Control.CTextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.edtPol1 = New TMS.GUI.Control.CTextEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.edtBrand1 = New TMS.GUI.Control.CTextEdit
        Me.Label23 = New System.Windows.Forms.Label
        Me.edtDel = New TMS.GUI.Control.CTextEdit
        Me.grdData = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemHyperLinkEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
        Me.lblGpsText = New DevExpress.XtraEditors.LabelControl
        Me.lblTruckInfo = New DevExpress.XtraEditors.LabelControl
        Me.CButton2 = New TMS.GUI.Control.CButton
        Me.edtTruckModel = New TMS.GUI.Control.CTextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.CButton1 = New TMS.GUI.Control.CButton
        Me.Label24 = New System.Windows.Forms.Label
        Me.lkCustomer = New System.Windows.Forms.LinkLabel
        Me.lbCustomer = New System.Windows.Forms.Label
        Me.chkYesterday = New TMS.GUI.Control.CCheckEdit
        Me.chkTomorrow = New TMS.GUI.Control.CCheckEdit
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.edtMetersK = New TMS.GUI.Control.CTextEdit
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.CButton3 = New TMS.GUI.Control.CButton
        CType(Me.edtBrand.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtMetersZ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtPol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDriver.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTruck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtGROUP_NAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCarNum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkToday.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDateSel.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDateSel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkZheng.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.edtDel1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDel2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDel3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtNum3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtPol3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtBrand3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtNum2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtPol2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtBrand2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtNum1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtPol1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtBrand1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTruckModel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkYesterday.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTomorrow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtMetersK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'edtBrand
        '
        Me.edtBrand.EnterMoveNextControl = True
        Me.edtBrand.Location = New System.Drawing.Point(114, 340)
        Me.edtBrand.Name = "edtBrand"
        Me.edtBrand.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtBrand.Properties.Appearance.Options.UseForeColor = True
        Me.edtBrand.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtBrand.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtBrand.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtBrand.Size = New System.Drawing.Size(149, 23)
        Me.edtBrand.TabIndex = 8
        Me.edtBrand.Tag = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(27, 343)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 14)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "车型品牌"
        '
        'edtMetersZ
        '
        Me.edtMetersZ.EnterMoveNextControl = True
        Me.edtMetersZ.Location = New System.Drawing.Point(140, 438)
        Me.edtMetersZ.Name = "edtMetersZ"
        Me.edtMetersZ.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtMetersZ.Properties.Appearance.Options.UseForeColor = True
        Me.edtMetersZ.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtMetersZ.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtMetersZ.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtMetersZ.Size = New System.Drawing.Size(86, 23)
        Me.edtMetersZ.TabIndex = 10
        Me.edtMetersZ.Tag = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(27, 442)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 14)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "重载里程"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(232, 442)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 14)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "公里"
        '
        'btnSend
        '
        Me.btnSend.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSend.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSend.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSend.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnSend.Appearance.Options.UseBackColor = True
        Me.btnSend.Appearance.Options.UseBorderColor = True
        Me.btnSend.Appearance.Options.UseForeColor = True
        Me.btnSend.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSend.ButtonColor = TMS.GUI.Control.buttonColor.DefaultColor
        Me.btnSend.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnSend.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSend.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnSend.Location = New System.Drawing.Point(325, 649)
        Me.btnSend.Margin = New System.Windows.Forms.Padding(6)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(178, 35)
        Me.btnSend.TabIndex = 133
        Me.btnSend.Text = "创建指令"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(16, 314)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 14)
        Me.Label5.TabIndex = 135
        Me.Label5.Text = "* 装车地"
        '
        'edtPol
        '
        Me.edtPol.EnterMoveNextControl = True
        Me.edtPol.Location = New System.Drawing.Point(114, 311)
        Me.edtPol.Name = "edtPol"
        Me.edtPol.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtPol.Properties.Appearance.Options.UseForeColor = True
        Me.edtPol.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtPol.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtPol.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtPol.Size = New System.Drawing.Size(149, 23)
        Me.edtPol.TabIndex = 7
        Me.edtPol.Tag = ""
        '
        'lblRefreshTruck
        '
        Me.lblRefreshTruck.AutoSize = True
        Me.lblRefreshTruck.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lblRefreshTruck.Location = New System.Drawing.Point(656, 30)
        Me.lblRefreshTruck.Name = "lblRefreshTruck"
        Me.lblRefreshTruck.Size = New System.Drawing.Size(32, 17)
        Me.lblRefreshTruck.TabIndex = 152
        Me.lblRefreshTruck.TabStop = True
        Me.lblRefreshTruck.Text = "刷新"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(30, 123)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(36, 14)
        Me.LabelControl8.TabIndex = 161
        Me.LabelControl8.Text = "车牌号"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(30, 95)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(24, 14)
        Me.LabelControl7.TabIndex = 160
        Me.LabelControl7.Text = "司机"
        '
        'edtDriver
        '
        Me.edtDriver.EnterMoveNextControl = True
        Me.edtDriver.Location = New System.Drawing.Point(114, 91)
        Me.edtDriver.Name = "edtDriver"
        Me.edtDriver.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtDriver.Properties.Appearance.Options.UseForeColor = True
        Me.edtDriver.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtDriver.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtDriver.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtDriver.Properties.ReadOnly = True
        Me.edtDriver.Size = New System.Drawing.Size(149, 23)
        Me.edtDriver.TabIndex = 2
        Me.edtDriver.Tag = ""
        '
        'edtTruck
        '
        Me.edtTruck.EditValue = ""
        Me.edtTruck.EnterMoveNextControl = True
        Me.edtTruck.Location = New System.Drawing.Point(114, 119)
        Me.edtTruck.Name = "edtTruck"
        Me.edtTruck.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtTruck.Properties.Appearance.Options.UseForeColor = True
        Me.edtTruck.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtTruck.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtTruck.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtTruck.Properties.ReadOnly = True
        Me.edtTruck.Size = New System.Drawing.Size(149, 23)
        Me.edtTruck.TabIndex = 3
        Me.edtTruck.Tag = ""
        '
        'edtGROUP_NAME
        '
        Me.edtGROUP_NAME.EnterMoveNextControl = True
        Me.edtGROUP_NAME.Location = New System.Drawing.Point(114, 63)
        Me.edtGROUP_NAME.Name = "edtGROUP_NAME"
        Me.edtGROUP_NAME.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtGROUP_NAME.Properties.Appearance.Options.UseForeColor = True
        Me.edtGROUP_NAME.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtGROUP_NAME.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtGROUP_NAME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtGROUP_NAME.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.edtGROUP_NAME.Properties.ReadOnly = True
        Me.edtGROUP_NAME.Size = New System.Drawing.Size(149, 23)
        Me.edtGROUP_NAME.TabIndex = 1
        Me.edtGROUP_NAME.Tag = ""
        Me.edtGROUP_NAME.TypeCode = "TS_SUPPLIER"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(19, 67)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(59, 14)
        Me.LabelControl1.TabIndex = 162
        Me.LabelControl1.Text = "* 承运单位"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(186, 257)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(19, 14)
        Me.Label2.TabIndex = 166
        Me.Label2.Text = "台"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label6.Location = New System.Drawing.Point(16, 257)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 14)
        Me.Label6.TabIndex = 165
        Me.Label6.Text = "* 台数"
        '
        'edtCarNum
        '
        Me.edtCarNum.EnterMoveNextControl = True
        Me.edtCarNum.Location = New System.Drawing.Point(115, 253)
        Me.edtCarNum.Name = "edtCarNum"
        Me.edtCarNum.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtCarNum.Properties.Appearance.Options.UseForeColor = True
        Me.edtCarNum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtCarNum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtCarNum.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtCarNum.Size = New System.Drawing.Size(65, 23)
        Me.edtCarNum.TabIndex = 6
        Me.edtCarNum.Tag = ""
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(30, 532)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 14)
        Me.Label10.TabIndex = 167
        Me.Label10.Text = "运输日期"
        '
        'chkToday
        '
        Me.chkToday.EditValue = True
        Me.chkToday.EnterMoveNextControl = True
        Me.chkToday.Location = New System.Drawing.Point(112, 531)
        Me.chkToday.Name = "chkToday"
        Me.chkToday.Properties.Caption = "今天（当前日期）"
        Me.chkToday.Properties.RadioGroupIndex = 1
        Me.chkToday.Size = New System.Drawing.Size(151, 19)
        Me.chkToday.TabIndex = 168
        '
        'chkDate
        '
        Me.chkDate.EnterMoveNextControl = True
        Me.chkDate.Location = New System.Drawing.Point(112, 581)
        Me.chkDate.Name = "chkDate"
        Me.chkDate.Properties.Caption = "自定义日期"
        Me.chkDate.Properties.RadioGroupIndex = 1
        Me.chkDate.Size = New System.Drawing.Size(92, 19)
        Me.chkDate.TabIndex = 169
        Me.chkDate.TabStop = False
        '
        'edtDateSel
        '
        Me.edtDateSel.EditValue = Nothing
        Me.edtDateSel.EnterMoveNextControl = True
        Me.edtDateSel.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.edtDateSel.Location = New System.Drawing.Point(114, 607)
        Me.edtDateSel.Name = "edtDateSel"
        Me.edtDateSel.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtDateSel.Properties.Appearance.Options.UseForeColor = True
        Me.edtDateSel.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtDateSel.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtDateSel.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtDateSel.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.edtDateSel.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.edtDateSel.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtDateSel.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.edtDateSel.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtDateSel.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.edtDateSel.Properties.ReadOnly = True
        Me.edtDateSel.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edtDateSel.Size = New System.Drawing.Size(149, 23)
        Me.edtDateSel.TabIndex = 170
        '
        'chkZheng
        '
        Me.chkZheng.EditValue = True
        Me.chkZheng.EnterMoveNextControl = True
        Me.chkZheng.Location = New System.Drawing.Point(28, 213)
        Me.chkZheng.Name = "chkZheng"
        Me.chkZheng.Properties.Caption = "整板"
        Me.chkZheng.Properties.RadioGroupIndex = 5
        Me.chkZheng.Size = New System.Drawing.Size(60, 19)
        Me.chkZheng.TabIndex = 5
        '
        'chkPin
        '
        Me.chkPin.EnterMoveNextControl = True
        Me.chkPin.Location = New System.Drawing.Point(112, 213)
        Me.chkPin.Name = "chkPin"
        Me.chkPin.Properties.Caption = "拼板"
        Me.chkPin.Properties.RadioGroupIndex = 5
        Me.chkPin.Size = New System.Drawing.Size(60, 19)
        Me.chkPin.TabIndex = 172
        Me.chkPin.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.lbCustomer3)
        Me.Panel1.Controls.Add(Me.lkCustomer3)
        Me.Panel1.Controls.Add(Me.lbCustomer2)
        Me.Panel1.Controls.Add(Me.lkCustomer2)
        Me.Panel1.Controls.Add(Me.lbCustomer1)
        Me.Panel1.Controls.Add(Me.lkCustomer1)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.edtDel1)
        Me.Panel1.Controls.Add(Me.edtDel2)
        Me.Panel1.Controls.Add(Me.edtDel3)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.edtNum3)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.edtPol3)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.edtBrand3)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.edtNum2)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.edtPol2)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.edtBrand2)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.edtNum1)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.edtPol1)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.edtBrand1)
        Me.Panel1.Enabled = False
        Me.Panel1.Location = New System.Drawing.Point(307, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(288, 615)
        Me.Panel1.TabIndex = 173
        '
        'lbCustomer3
        '
        Me.lbCustomer3.AutoSize = True
        Me.lbCustomer3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lbCustomer3.Location = New System.Drawing.Point(148, 461)
        Me.lbCustomer3.Name = "lbCustomer3"
        Me.lbCustomer3.Size = New System.Drawing.Size(0, 14)
        Me.lbCustomer3.TabIndex = 203
        '
        'lkCustomer3
        '
        Me.lkCustomer3.AutoSize = True
        Me.lkCustomer3.Location = New System.Drawing.Point(110, 460)
        Me.lkCustomer3.Name = "lkCustomer3"
        Me.lkCustomer3.Size = New System.Drawing.Size(32, 17)
        Me.lkCustomer3.TabIndex = 202
        Me.lkCustomer3.TabStop = True
        Me.lkCustomer3.Text = "选择"
        '
        'lbCustomer2
        '
        Me.lbCustomer2.AutoSize = True
        Me.lbCustomer2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lbCustomer2.Location = New System.Drawing.Point(148, 274)
        Me.lbCustomer2.Name = "lbCustomer2"
        Me.lbCustomer2.Size = New System.Drawing.Size(0, 14)
        Me.lbCustomer2.TabIndex = 201
        '
        'lkCustomer2
        '
        Me.lkCustomer2.AutoSize = True
        Me.lkCustomer2.Location = New System.Drawing.Point(110, 273)
        Me.lkCustomer2.Name = "lkCustomer2"
        Me.lkCustomer2.Size = New System.Drawing.Size(32, 17)
        Me.lkCustomer2.TabIndex = 200
        Me.lkCustomer2.TabStop = True
        Me.lkCustomer2.Text = "选择"
        '
        'lbCustomer1
        '
        Me.lbCustomer1.AutoSize = True
        Me.lbCustomer1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lbCustomer1.Location = New System.Drawing.Point(148, 86)
        Me.lbCustomer1.Name = "lbCustomer1"
        Me.lbCustomer1.Size = New System.Drawing.Size(0, 14)
        Me.lbCustomer1.TabIndex = 199
        '
        'lkCustomer1
        '
        Me.lkCustomer1.AutoSize = True
        Me.lkCustomer1.Location = New System.Drawing.Point(110, 85)
        Me.lkCustomer1.Name = "lkCustomer1"
        Me.lkCustomer1.Size = New System.Drawing.Size(32, 17)
        Me.lkCustomer1.TabIndex = 198
        Me.lkCustomer1.TabStop = True
        Me.lkCustomer1.Text = "选择"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label30.Location = New System.Drawing.Point(26, 173)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(43, 14)
        Me.Label30.TabIndex = 196
        Me.Label30.Text = "目的地"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label29.Location = New System.Drawing.Point(26, 361)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(43, 14)
        Me.Label29.TabIndex = 196
        Me.Label29.Text = "目的地"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label28.Location = New System.Drawing.Point(26, 547)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(43, 14)
        Me.Label28.TabIndex = 196
        Me.Label28.Text = "目的地"
        '
        'edtDel1
        '
        Me.edtDel1.EnterMoveNextControl = True
        Me.edtDel1.Location = New System.Drawing.Point(113, 170)
        Me.edtDel1.Name = "edtDel1"
        Me.edtDel1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtDel1.Properties.Appearance.Options.UseForeColor = True
        Me.edtDel1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtDel1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtDel1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtDel1.Size = New System.Drawing.Size(149, 23)
        Me.edtDel1.TabIndex = 195
        Me.edtDel1.Tag = ""
        '
        'edtDel2
        '
        Me.edtDel2.EnterMoveNextControl = True
        Me.edtDel2.Location = New System.Drawing.Point(113, 358)
        Me.edtDel2.Name = "edtDel2"
        Me.edtDel2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtDel2.Properties.Appearance.Options.UseForeColor = True
        Me.edtDel2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtDel2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtDel2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtDel2.Size = New System.Drawing.Size(149, 23)
        Me.edtDel2.TabIndex = 195
        Me.edtDel2.Tag = ""
        '
        'edtDel3
        '
        Me.edtDel3.EnterMoveNextControl = True
        Me.edtDel3.Location = New System.Drawing.Point(113, 544)
        Me.edtDel3.Name = "edtDel3"
        Me.edtDel3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtDel3.Properties.Appearance.Options.UseForeColor = True
        Me.edtDel3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtDel3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtDel3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtDel3.Size = New System.Drawing.Size(149, 23)
        Me.edtDel3.TabIndex = 195
        Me.edtDel3.Tag = ""
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label27.Location = New System.Drawing.Point(15, 460)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(66, 14)
        Me.Label27.TabIndex = 194
        Me.Label27.Text = "* 客户名称"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label26.Location = New System.Drawing.Point(15, 274)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(66, 14)
        Me.Label26.TabIndex = 192
        Me.Label26.Text = "* 客户名称"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label25.Location = New System.Drawing.Point(15, 86)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(66, 14)
        Me.Label25.TabIndex = 186
        Me.Label25.Text = "* 客户名称"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(26, 404)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(53, 17)
        Me.Label22.TabIndex = 190
        Me.Label22.Text = "拼板三"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(26, 217)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(53, 17)
        Me.Label21.TabIndex = 189
        Me.Label21.Text = "拼板二"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(26, 29)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 17)
        Me.Label20.TabIndex = 188
        Me.Label20.Text = "拼板一"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label16.Location = New System.Drawing.Point(231, 432)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(19, 14)
        Me.Label16.TabIndex = 187
        Me.Label16.Text = "台"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label17.Location = New System.Drawing.Point(15, 432)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(42, 14)
        Me.Label17.TabIndex = 186
        Me.Label17.Text = "* 台数"
        '
        'edtNum3
        '
        Me.edtNum3.EnterMoveNextControl = True
        Me.edtNum3.Location = New System.Drawing.Point(113, 428)
        Me.edtNum3.Name = "edtNum3"
        Me.edtNum3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtNum3.Properties.Appearance.Options.UseForeColor = True
        Me.edtNum3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtNum3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtNum3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtNum3.Size = New System.Drawing.Size(112, 23)
        Me.edtNum3.TabIndex = 185
        Me.edtNum3.Tag = ""
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label18.Location = New System.Drawing.Point(15, 489)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(54, 14)
        Me.Label18.TabIndex = 184
        Me.Label18.Text = "* 装车地"
        '
        'edtPol3
        '
        Me.edtPol3.EnterMoveNextControl = True
        Me.edtPol3.Location = New System.Drawing.Point(113, 486)
        Me.edtPol3.Name = "edtPol3"
        Me.edtPol3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtPol3.Properties.Appearance.Options.UseForeColor = True
        Me.edtPol3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtPol3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtPol3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtPol3.Size = New System.Drawing.Size(149, 23)
        Me.edtPol3.TabIndex = 183
        Me.edtPol3.Tag = ""
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label19.Location = New System.Drawing.Point(26, 518)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(55, 14)
        Me.Label19.TabIndex = 182
        Me.Label19.Text = "车型品牌"
        '
        'edtBrand3
        '
        Me.edtBrand3.EnterMoveNextControl = True
        Me.edtBrand3.Location = New System.Drawing.Point(113, 515)
        Me.edtBrand3.Name = "edtBrand3"
        Me.edtBrand3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtBrand3.Properties.Appearance.Options.UseForeColor = True
        Me.edtBrand3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtBrand3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtBrand3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtBrand3.Size = New System.Drawing.Size(149, 23)
        Me.edtBrand3.TabIndex = 181
        Me.edtBrand3.Tag = ""
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label12.Location = New System.Drawing.Point(231, 246)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(19, 14)
        Me.Label12.TabIndex = 180
        Me.Label12.Text = "台"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label13.Location = New System.Drawing.Point(15, 246)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 14)
        Me.Label13.TabIndex = 179
        Me.Label13.Text = "* 台数"
        '
        'edtNum2
        '
        Me.edtNum2.EnterMoveNextControl = True
        Me.edtNum2.Location = New System.Drawing.Point(113, 242)
        Me.edtNum2.Name = "edtNum2"
        Me.edtNum2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtNum2.Properties.Appearance.Options.UseForeColor = True
        Me.edtNum2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtNum2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtNum2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtNum2.Size = New System.Drawing.Size(112, 23)
        Me.edtNum2.TabIndex = 178
        Me.edtNum2.Tag = ""
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label14.Location = New System.Drawing.Point(15, 303)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(54, 14)
        Me.Label14.TabIndex = 177
        Me.Label14.Text = "* 装车地"
        '
        'edtPol2
        '
        Me.edtPol2.EnterMoveNextControl = True
        Me.edtPol2.Location = New System.Drawing.Point(113, 300)
        Me.edtPol2.Name = "edtPol2"
        Me.edtPol2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtPol2.Properties.Appearance.Options.UseForeColor = True
        Me.edtPol2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtPol2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtPol2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtPol2.Size = New System.Drawing.Size(149, 23)
        Me.edtPol2.TabIndex = 176
        Me.edtPol2.Tag = ""
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label15.Location = New System.Drawing.Point(26, 332)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(55, 14)
        Me.Label15.TabIndex = 175
        Me.Label15.Text = "车型品牌"
        '
        'edtBrand2
        '
        Me.edtBrand2.EnterMoveNextControl = True
        Me.edtBrand2.Location = New System.Drawing.Point(113, 329)
        Me.edtBrand2.Name = "edtBrand2"
        Me.edtBrand2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtBrand2.Properties.Appearance.Options.UseForeColor = True
        Me.edtBrand2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtBrand2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtBrand2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtBrand2.Size = New System.Drawing.Size(149, 23)
        Me.edtBrand2.TabIndex = 174
        Me.edtBrand2.Tag = ""
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label7.Location = New System.Drawing.Point(231, 58)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(19, 14)
        Me.Label7.TabIndex = 173
        Me.Label7.Text = "台"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label8.Location = New System.Drawing.Point(15, 58)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(42, 14)
        Me.Label8.TabIndex = 172
        Me.Label8.Text = "* 台数"
        '
        'edtNum1
        '
        Me.edtNum1.EnterMoveNextControl = True
        Me.edtNum1.Location = New System.Drawing.Point(113, 54)
        Me.edtNum1.Name = "edtNum1"
        Me.edtNum1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtNum1.Properties.Appearance.Options.UseForeColor = True
        Me.edtNum1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtNum1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtNum1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtNum1.Size = New System.Drawing.Size(112, 23)
        Me.edtNum1.TabIndex = 171
        Me.edtNum1.Tag = ""
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label9.Location = New System.Drawing.Point(15, 115)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(54, 14)
        Me.Label9.TabIndex = 170
        Me.Label9.Text = "* 装车地"
        '
        'edtPol1
        '
        Me.edtPol1.EnterMoveNextControl = True
        Me.edtPol1.Location = New System.Drawing.Point(113, 112)
        Me.edtPol1.Name = "edtPol1"
        Me.edtPol1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtPol1.Properties.Appearance.Options.UseForeColor = True
        Me.edtPol1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtPol1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtPol1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtPol1.Size = New System.Drawing.Size(149, 23)
        Me.edtPol1.TabIndex = 169
        Me.edtPol1.Tag = ""
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label11.Location = New System.Drawing.Point(26, 144)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(55, 14)
        Me.Label11.TabIndex = 168
        Me.Label11.Text = "车型品牌"
        '
        'edtBrand1
        '
        Me.edtBrand1.EnterMoveNextControl = True
        Me.edtBrand1.Location = New System.Drawing.Point(113, 141)
        Me.edtBrand1.Name = "edtBrand1"
        Me.edtBrand1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtBrand1.Properties.Appearance.Options.UseForeColor = True
        Me.edtBrand1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtBrand1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtBrand1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtBrand1.Size = New System.Drawing.Size(149, 23)
        Me.edtBrand1.TabIndex = 167
        Me.edtBrand1.Tag = ""
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label23.Location = New System.Drawing.Point(27, 372)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(43, 14)
        Me.Label23.TabIndex = 175
        Me.Label23.Text = "目的地"
        '
        'edtDel
        '
        Me.edtDel.EnterMoveNextControl = True
        Me.edtDel.Location = New System.Drawing.Point(114, 369)
        Me.edtDel.Name = "edtDel"
        Me.edtDel.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtDel.Properties.Appearance.Options.UseForeColor = True
        Me.edtDel.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtDel.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtDel.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtDel.Size = New System.Drawing.Size(149, 23)
        Me.edtDel.TabIndex = 9
        Me.edtDel.Tag = ""
        '
        'grdData
        '
        Me.grdData.BizType = ""
        Me.grdData.CanExport = True
        Me.grdData.CanF1Copy = False
        Me.grdData.CanPrint = False
        Me.grdData.Location = New System.Drawing.Point(632, 57)
        Me.grdData.MainView = Me.GridView1
        Me.grdData.Name = "grdData"
        Me.grdData.QuickUpdateView = False
        Me.grdData.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemHyperLinkEdit1})
        Me.grdData.ShowRowNumber = True
        Me.grdData.Size = New System.Drawing.Size(432, 561)
        Me.grdData.TabIndex = 176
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
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5})
        Me.GridView1.GridControl = Me.grdData
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.IndicatorWidth = 40
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsFilter.ShowAllTableValuesInCheckedFilterPopup = False
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsView.AutoCalcPreviewLineCount = True
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowPreview = True
        Me.GridView1.OptionsView.ShowViewCaption = True
        Me.GridView1.PreviewFieldName = "ADDRESS"
        Me.GridView1.PreviewIndent = 0
        Me.GridView1.RowHeight = 28
        Me.GridView1.ViewCaption = "自营车"
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "车牌号"
        Me.GridColumn1.FieldName = "TRUCK_NO"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count)})
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 79
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "司机"
        Me.GridColumn2.FieldName = "DRIVER_NAME"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 79
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "省份"
        Me.GridColumn3.FieldName = "PROVINCE"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 83
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "城市"
        Me.GridColumn4.FieldName = "CITY"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.CheckedList
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 95
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "选择"
        Me.GridColumn5.ColumnEdit = Me.RepositoryItemHyperLinkEdit1
        Me.GridColumn5.FieldName = "SEL"
        Me.GridColumn5.MaxWidth = 50
        Me.GridColumn5.MinWidth = 50
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.ReadOnly = True
        Me.GridColumn5.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn5.OptionsFilter.AllowFilter = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        Me.GridColumn5.Width = 50
        '
        'RepositoryItemHyperLinkEdit1
        '
        Me.RepositoryItemHyperLinkEdit1.AutoHeight = False
        Me.RepositoryItemHyperLinkEdit1.Caption = "选择"
        Me.RepositoryItemHyperLinkEdit1.Name = "RepositoryItemHyperLinkEdit1"
        '
        'lblGpsText
        '
        Me.lblGpsText.Location = New System.Drawing.Point(714, 30)
        Me.lblGpsText.Name = "lblGpsText"
        Me.lblGpsText.Size = New System.Drawing.Size(310, 14)
        Me.lblGpsText.TabIndex = 179
        Me.lblGpsText.Text = "请稍等，系统正在抓取车辆实时GPS位置信息和指令信息..."
        Me.lblGpsText.Visible = False
        '
        'lblTruckInfo
        '
        Me.lblTruckInfo.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(249, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.lblTruckInfo.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.lblTruckInfo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTruckInfo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTruckInfo.Location = New System.Drawing.Point(114, 176)
        Me.lblTruckInfo.Name = "lblTruckInfo"
        Me.lblTruckInfo.Size = New System.Drawing.Size(149, 27)
        Me.lblTruckInfo.TabIndex = 180
        Me.lblTruckInfo.Text = "该板车当日暂无计划"
        Me.lblTruckInfo.Visible = False
        '
        'CButton2
        '
        Me.CButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton2.Appearance.Options.UseBackColor = True
        Me.CButton2.Appearance.Options.UseBorderColor = True
        Me.CButton2.Appearance.Options.UseForeColor = True
        Me.CButton2.ButtonColor = TMS.GUI.Control.buttonColor.WhiteColor
        Me.CButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton2.Location = New System.Drawing.Point(515, 649)
        Me.CButton2.Margin = New System.Windows.Forms.Padding(6)
        Me.CButton2.Name = "CButton2"
        Me.CButton2.Size = New System.Drawing.Size(80, 35)
        Me.CButton2.TabIndex = 181
        Me.CButton2.Text = "关闭"
        '
        'edtTruckModel
        '
        Me.edtTruckModel.EditValue = ""
        Me.edtTruckModel.EnterMoveNextControl = True
        Me.edtTruckModel.Location = New System.Drawing.Point(114, 147)
        Me.edtTruckModel.Name = "edtTruckModel"
        Me.edtTruckModel.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtTruckModel.Properties.Appearance.Options.UseForeColor = True
        Me.edtTruckModel.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtTruckModel.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtTruckModel.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtTruckModel.Properties.ReadOnly = True
        Me.edtTruckModel.Size = New System.Drawing.Size(149, 23)
        Me.edtTruckModel.TabIndex = 4
        Me.edtTruckModel.Tag = ""
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(30, 151)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(24, 14)
        Me.LabelControl2.TabIndex = 161
        Me.LabelControl2.Text = "车型"
        '
        'CButton1
        '
        Me.CButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton1.Appearance.Options.UseBackColor = True
        Me.CButton1.Appearance.Options.UseBorderColor = True
        Me.CButton1.Appearance.Options.UseForeColor = True
        Me.CButton1.ButtonColor = TMS.GUI.Control.buttonColor.GreenButtonColor
        Me.CButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton1.Location = New System.Drawing.Point(114, 23)
        Me.CButton1.Margin = New System.Windows.Forms.Padding(6)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(149, 31)
        Me.CButton1.TabIndex = 182
        Me.CButton1.Text = "选择承运人"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label24.Location = New System.Drawing.Point(16, 285)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(66, 14)
        Me.Label24.TabIndex = 184
        Me.Label24.Text = "* 客户名称"
        '
        'lkCustomer
        '
        Me.lkCustomer.AutoSize = True
        Me.lkCustomer.Location = New System.Drawing.Point(117, 284)
        Me.lkCustomer.Name = "lkCustomer"
        Me.lkCustomer.Size = New System.Drawing.Size(32, 17)
        Me.lkCustomer.TabIndex = 185
        Me.lkCustomer.TabStop = True
        Me.lkCustomer.Text = "选择"
        '
        'lbCustomer
        '
        Me.lbCustomer.AutoSize = True
        Me.lbCustomer.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lbCustomer.Location = New System.Drawing.Point(155, 285)
        Me.lbCustomer.Name = "lbCustomer"
        Me.lbCustomer.Size = New System.Drawing.Size(0, 14)
        Me.lbCustomer.TabIndex = 197
        '
        'chkYesterday
        '
        Me.chkYesterday.EnterMoveNextControl = True
        Me.chkYesterday.Location = New System.Drawing.Point(112, 506)
        Me.chkYesterday.Name = "chkYesterday"
        Me.chkYesterday.Properties.Caption = "昨天"
        Me.chkYesterday.Properties.RadioGroupIndex = 1
        Me.chkYesterday.Size = New System.Drawing.Size(55, 19)
        Me.chkYesterday.TabIndex = 198
        Me.chkYesterday.TabStop = False
        '
        'chkTomorrow
        '
        Me.chkTomorrow.EnterMoveNextControl = True
        Me.chkTomorrow.Location = New System.Drawing.Point(112, 556)
        Me.chkTomorrow.Name = "chkTomorrow"
        Me.chkTomorrow.Properties.Caption = "明天"
        Me.chkTomorrow.Properties.RadioGroupIndex = 1
        Me.chkTomorrow.Size = New System.Drawing.Size(79, 19)
        Me.chkTomorrow.TabIndex = 199
        Me.chkTomorrow.TabStop = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label31.Location = New System.Drawing.Point(232, 471)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(31, 14)
        Me.Label31.TabIndex = 201
        Me.Label31.Text = "公里"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label32.Location = New System.Drawing.Point(27, 471)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(55, 14)
        Me.Label32.TabIndex = 200
        Me.Label32.Text = "空载里程"
        '
        'edtMetersK
        '
        Me.edtMetersK.EnterMoveNextControl = True
        Me.edtMetersK.Location = New System.Drawing.Point(140, 467)
        Me.edtMetersK.Name = "edtMetersK"
        Me.edtMetersK.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtMetersK.Properties.Appearance.Options.UseForeColor = True
        Me.edtMetersK.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtMetersK.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtMetersK.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtMetersK.Size = New System.Drawing.Size(86, 23)
        Me.edtMetersK.TabIndex = 202
        Me.edtMetersK.Tag = ""
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label33.Location = New System.Drawing.Point(118, 442)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(16, 14)
        Me.Label33.TabIndex = 203
        Me.Label33.Text = "≈"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label34.Location = New System.Drawing.Point(118, 471)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(16, 14)
        Me.Label34.TabIndex = 203
        Me.Label34.Text = "≈"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(27, 416)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(68, 17)
        Me.Label35.TabIndex = 204
        Me.Label35.Text = "预估里程"
        '
        'CButton3
        '
        Me.CButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CButton3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CButton3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton3.Appearance.Options.UseBackColor = True
        Me.CButton3.Appearance.Options.UseBorderColor = True
        Me.CButton3.Appearance.Options.UseForeColor = True
        Me.CButton3.ButtonColor = TMS.GUI.Control.buttonColor.WhiteColor
        Me.CButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton3.Location = New System.Drawing.Point(19, 649)
        Me.CButton3.Margin = New System.Windows.Forms.Padding(6)
        Me.CButton3.Name = "CButton3"
        Me.CButton3.Size = New System.Drawing.Size(80, 35)
        Me.CButton3.TabIndex = 205
        Me.CButton3.Text = "重置"
        '
        'frmEasyPlan
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.ClientSize = New System.Drawing.Size(1076, 704)
        Me.Controls.Add(Me.CButton3)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.edtMetersK)
        Me.Controls.Add(Me.chkTomorrow)
        Me.Controls.Add(Me.chkYesterday)
        Me.Controls.Add(Me.lbCustomer)
        Me.Controls.Add(Me.lkCustomer)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.CButton1)
        Me.Controls.Add(Me.CButton2)
        Me.Controls.Add(Me.lblTruckInfo)
        Me.Controls.Add(Me.lblGpsText)
        Me.Controls.Add(Me.grdData)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.edtDel)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.chkPin)
        Me.Controls.Add(Me.chkZheng)
        Me.Controls.Add(Me.edtDateSel)
        Me.Controls.Add(Me.chkDate)
        Me.Controls.Add(Me.chkToday)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.edtCarNum)
        Me.Controls.Add(Me.edtGROUP_NAME)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.edtDriver)
        Me.Controls.Add(Me.edtTruckModel)
        Me.Controls.Add(Me.edtTruck)
        Me.Controls.Add(Me.lblRefreshTruck)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.edtPol)
        Me.Controls.Add(Me.btnSend)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.edtMetersZ)
        Me.Controls.Add(Me.edtBrand)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEasyPlan"
        Me.Text = "快捷发运"
        CType(Me.edtBrand.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtMetersZ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtPol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDriver.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTruck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtGROUP_NAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCarNum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkToday.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDateSel.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDateSel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkZheng.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.edtDel1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDel2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDel3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtNum3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtPol3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtBrand3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtNum2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtPol2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtBrand2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtNum1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtPol1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtBrand1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTruckModel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkYesterday.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTomorrow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtMetersK.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
