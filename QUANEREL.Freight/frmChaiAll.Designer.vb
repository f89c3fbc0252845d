<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChaiAll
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
        Me.components = New System.ComponentModel.Container
        Me.CCancelButton1 = New TMS.GUI.Control.CCancelButton
        Me.edtTruck_seq = New TMS.GUI.Control.CTextEdit
        Me.Label5 = New DevExpress.XtraEditors.LabelControl
        Me.edtTruck = New TMS.GUI.Control.CTextEdit
        Me.edtGroupName = New TMS.GUI.Control.CTextEdit
        Me.Label3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.edtPod = New TMS.GUI.Control.CTextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.edtTruckModel = New TMS.GUI.Control.CTextEdit
        Me.edtAmount = New TMS.GUI.Control.CTextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.edtTime = New DevExpress.XtraEditors.TimeEdit
        Me.edtTRANS_DATE = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.edtOrderDate = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LinkLabel19 = New System.Windows.Forms.LinkLabel
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.edtdriver1 = New TMS.GUI.Control.CTextEdit
        Me.edtPodCIty = New TMS.GUI.Control.CTextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.CButton1 = New TMS.GUI.Control.CButton
        Me.CButton2 = New TMS.GUI.Control.CButton
        Me.edtZrr = New TMS.GUI.Control.CComboBoxEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        CType(Me.edtTruck_seq.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTruck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtGroupName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtPod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTruckModel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTRANS_DATE.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTRANS_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtOrderDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtOrderDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtdriver1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtPodCIty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtZrr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CCancelButton1
        '
        Me.CCancelButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CCancelButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CCancelButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CCancelButton1.Appearance.Options.UseBackColor = True
        Me.CCancelButton1.Appearance.Options.UseBorderColor = True
        Me.CCancelButton1.Appearance.Options.UseForeColor = True
        Me.CCancelButton1.ButtonColor = TMS.GUI.Control.buttonColor.bDefaultColor
        Me.CCancelButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CCancelButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCancelButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.CCancelButton1.Location = New System.Drawing.Point(602, 422)
        Me.CCancelButton1.Name = "CCancelButton1"
        Me.CCancelButton1.Size = New System.Drawing.Size(80, 30)
        Me.CCancelButton1.TabIndex = 12
        Me.CCancelButton1.Text = "取消(&C)"
        '
        'edtTruck_seq
        '
        Me.edtTruck_seq.EnterMoveNextControl = True
        Me.edtTruck_seq.Location = New System.Drawing.Point(539, 251)
        Me.edtTruck_seq.Name = "edtTruck_seq"
        Me.edtTruck_seq.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtTruck_seq.Properties.Appearance.Options.UseForeColor = True
        Me.edtTruck_seq.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtTruck_seq.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtTruck_seq.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtTruck_seq.Properties.ReadOnly = True
        Me.edtTruck_seq.Size = New System.Drawing.Size(105, 23)
        Me.edtTruck_seq.TabIndex = 1
        Me.edtTruck_seq.Tag = "IFM_JOB_TRANS.TRUCK_SEQ"
        '
        'Label5
        '
        Me.Label5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(439, 285)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 14)
        Me.Label5.TabIndex = 145
        Me.Label5.Text = "司机"
        '
        'edtTruck
        '
        Me.edtTruck.EditValue = ""
        Me.edtTruck.EnterMoveNextControl = True
        Me.edtTruck.Location = New System.Drawing.Point(539, 305)
        Me.edtTruck.Name = "edtTruck"
        Me.edtTruck.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.edtTruck.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtTruck.Properties.Appearance.Options.UseBackColor = True
        Me.edtTruck.Properties.Appearance.Options.UseForeColor = True
        Me.edtTruck.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtTruck.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtTruck.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtTruck.Properties.ReadOnly = True
        Me.edtTruck.Size = New System.Drawing.Size(105, 23)
        Me.edtTruck.TabIndex = 3
        Me.edtTruck.Tag = "IFM_JOB_TRANS.TRUCK_NO"
        '
        'edtGroupName
        '
        Me.edtGroupName.EnterMoveNextControl = True
        Me.edtGroupName.Location = New System.Drawing.Point(539, 224)
        Me.edtGroupName.Name = "edtGroupName"
        Me.edtGroupName.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtGroupName.Properties.Appearance.Options.UseForeColor = True
        Me.edtGroupName.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtGroupName.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtGroupName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtGroupName.Properties.ReadOnly = True
        Me.edtGroupName.Size = New System.Drawing.Size(105, 23)
        Me.edtGroupName.TabIndex = 0
        Me.edtGroupName.Tag = "IFM_JOB_TRANS.GROUP_NAME"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(439, 227)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 14)
        Me.Label3.TabIndex = 150
        Me.Label3.Text = "承运单位"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl1.Location = New System.Drawing.Point(439, 312)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(36, 14)
        Me.LabelControl1.TabIndex = 152
        Me.LabelControl1.Text = "车牌号"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(439, 258)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(24, 14)
        Me.LabelControl2.TabIndex = 153
        Me.LabelControl2.Text = "车号"
        '
        'edtPod
        '
        Me.edtPod.EditValue = ""
        Me.edtPod.EnterMoveNextControl = True
        Me.edtPod.Location = New System.Drawing.Point(180, 133)
        Me.edtPod.Name = "edtPod"
        Me.edtPod.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtPod.Properties.Appearance.Options.UseForeColor = True
        Me.edtPod.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtPod.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtPod.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtPod.Size = New System.Drawing.Size(105, 23)
        Me.edtPod.TabIndex = 5
        Me.edtPod.Tag = ""
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl3.Location = New System.Drawing.Point(73, 136)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(36, 14)
        Me.LabelControl3.TabIndex = 152
        Me.LabelControl3.Text = "中转地"
        '
        'edtTruckModel
        '
        Me.edtTruckModel.EditValue = "车型"
        Me.edtTruckModel.EnterMoveNextControl = True
        Me.edtTruckModel.Location = New System.Drawing.Point(539, 332)
        Me.edtTruckModel.Name = "edtTruckModel"
        Me.edtTruckModel.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtTruckModel.Properties.Appearance.Options.UseForeColor = True
        Me.edtTruckModel.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtTruckModel.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtTruckModel.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtTruckModel.Properties.ReadOnly = True
        Me.edtTruckModel.Size = New System.Drawing.Size(105, 23)
        Me.edtTruckModel.TabIndex = 4
        Me.edtTruckModel.Tag = "IFM_JOB_TRANS.TRUCK_MODEL"
        '
        'edtAmount
        '
        Me.edtAmount.EditValue = ""
        Me.edtAmount.EnterMoveNextControl = True
        Me.edtAmount.Location = New System.Drawing.Point(539, 106)
        Me.edtAmount.Name = "edtAmount"
        Me.edtAmount.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtAmount.Properties.Appearance.Options.UseForeColor = True
        Me.edtAmount.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtAmount.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtAmount.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtAmount.Size = New System.Drawing.Size(105, 23)
        Me.edtAmount.TabIndex = 7
        Me.edtAmount.Tag = ""
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl4.Location = New System.Drawing.Point(439, 109)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(48, 14)
        Me.LabelControl4.TabIndex = 157
        Me.LabelControl4.Text = "外协运费"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(650, 109)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(29, 14)
        Me.LabelControl5.TabIndex = 159
        Me.LabelControl5.Text = "元/台"
        '
        'edtTime
        '
        Me.edtTime.EditValue = Nothing
        Me.edtTime.Location = New System.Drawing.Point(650, 133)
        Me.edtTime.Name = "edtTime"
        Me.edtTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtTime.Properties.DisplayFormat.FormatString = "t"
        Me.edtTime.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtTime.Properties.Mask.EditMask = "t"
        Me.edtTime.Size = New System.Drawing.Size(71, 21)
        Me.edtTime.TabIndex = 9
        Me.edtTime.Tag = "IFM_JOB_TRANS.TRANS_DATE"
        '
        'edtTRANS_DATE
        '
        Me.edtTRANS_DATE.EditValue = Nothing
        Me.edtTRANS_DATE.EnterMoveNextControl = True
        Me.edtTRANS_DATE.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.edtTRANS_DATE.Location = New System.Drawing.Point(539, 133)
        Me.edtTRANS_DATE.Name = "edtTRANS_DATE"
        Me.edtTRANS_DATE.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtTRANS_DATE.Properties.Appearance.Options.UseForeColor = True
        Me.edtTRANS_DATE.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtTRANS_DATE.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtTRANS_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtTRANS_DATE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtTRANS_DATE.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.edtTRANS_DATE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtTRANS_DATE.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.edtTRANS_DATE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtTRANS_DATE.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.edtTRANS_DATE.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtTRANS_DATE.Size = New System.Drawing.Size(105, 23)
        Me.edtTRANS_DATE.TabIndex = 8
        Me.edtTRANS_DATE.Tag = "IFM_JOB_TRANS.TRANS_DATE"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl6.Location = New System.Drawing.Point(439, 136)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(48, 14)
        Me.LabelControl6.TabIndex = 157
        Me.LabelControl6.Text = "运输日期"
        '
        'edtOrderDate
        '
        Me.edtOrderDate.EditValue = Nothing
        Me.edtOrderDate.EnterMoveNextControl = True
        Me.edtOrderDate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.edtOrderDate.Location = New System.Drawing.Point(539, 160)
        Me.edtOrderDate.Name = "edtOrderDate"
        Me.edtOrderDate.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtOrderDate.Properties.Appearance.Options.UseForeColor = True
        Me.edtOrderDate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtOrderDate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtOrderDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtOrderDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtOrderDate.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.edtOrderDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtOrderDate.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.edtOrderDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtOrderDate.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.edtOrderDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtOrderDate.Size = New System.Drawing.Size(105, 23)
        Me.edtOrderDate.TabIndex = 10
        Me.edtOrderDate.Tag = "IFM_JOB_TRANS.TRANS_DATE"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl7.Location = New System.Drawing.Point(439, 163)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(72, 14)
        Me.LabelControl7.TabIndex = 162
        Me.LabelControl7.Text = "客户下单日期"
        '
        'LinkLabel19
        '
        Me.LinkLabel19.AutoSize = True
        Me.LinkLabel19.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel19.Location = New System.Drawing.Point(538, 199)
        Me.LinkLabel19.Name = "LinkLabel19"
        Me.LinkLabel19.Size = New System.Drawing.Size(68, 17)
        Me.LinkLabel19.TabIndex = 164
        Me.LinkLabel19.TabStop = True
        Me.LinkLabel19.Text = "选择承运人"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(439, 340)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(24, 14)
        Me.LabelControl8.TabIndex = 165
        Me.LabelControl8.Text = "车型"
        '
        'edtdriver1
        '
        Me.edtdriver1.EditValue = ""
        Me.edtdriver1.EnterMoveNextControl = True
        Me.edtdriver1.Location = New System.Drawing.Point(539, 278)
        Me.edtdriver1.Name = "edtdriver1"
        Me.edtdriver1.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.edtdriver1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtdriver1.Properties.Appearance.Options.UseBackColor = True
        Me.edtdriver1.Properties.Appearance.Options.UseForeColor = True
        Me.edtdriver1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtdriver1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtdriver1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtdriver1.Properties.ReadOnly = True
        Me.edtdriver1.Size = New System.Drawing.Size(105, 23)
        Me.edtdriver1.TabIndex = 2
        Me.edtdriver1.Tag = "IFM_JOB_TRANS.DRIVER"
        '
        'edtPodCIty
        '
        Me.edtPodCIty.EditValue = ""
        Me.edtPodCIty.EnterMoveNextControl = True
        Me.edtPodCIty.Location = New System.Drawing.Point(180, 162)
        Me.edtPodCIty.Name = "edtPodCIty"
        Me.edtPodCIty.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtPodCIty.Properties.Appearance.Options.UseForeColor = True
        Me.edtPodCIty.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtPodCIty.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtPodCIty.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtPodCIty.Size = New System.Drawing.Size(105, 23)
        Me.edtPodCIty.TabIndex = 6
        Me.edtPodCIty.Tag = ""
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl9.Location = New System.Drawing.Point(73, 165)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(60, 14)
        Me.LabelControl9.TabIndex = 166
        Me.LabelControl9.Text = "中转地城市"
        '
        'CButton1
        '
        Me.CButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton1.Appearance.Options.UseBackColor = True
        Me.CButton1.Appearance.Options.UseBorderColor = True
        Me.CButton1.Appearance.Options.UseForeColor = True
        Me.CButton1.ButtonColor = TMS.GUI.Control.buttonColor.bDefaultColor
        Me.CButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton1.Location = New System.Drawing.Point(236, 422)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(141, 30)
        Me.CButton1.TabIndex = 167
        Me.CButton1.Text = "仅生成指令到待运池"
        '
        'CButton2
        '
        Me.CButton2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CButton2.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton2.Appearance.Options.UseBackColor = True
        Me.CButton2.Appearance.Options.UseBorderColor = True
        Me.CButton2.Appearance.Options.UseForeColor = True
        Me.CButton2.ButtonColor = TMS.GUI.Control.buttonColor.bDefalutBotton
        Me.CButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton2.Location = New System.Drawing.Point(462, 422)
        Me.CButton2.Name = "CButton2"
        Me.CButton2.Size = New System.Drawing.Size(125, 30)
        Me.CButton2.TabIndex = 168
        Me.CButton2.Text = "生成派车单"
        '
        'edtZrr
        '
        Me.edtZrr.EnterMoveNextControl = True
        Me.edtZrr.Location = New System.Drawing.Point(130, 427)
        Me.edtZrr.Name = "edtZrr"
        Me.edtZrr.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtZrr.Properties.Appearance.Options.UseForeColor = True
        Me.edtZrr.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtZrr.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtZrr.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtZrr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtZrr.Size = New System.Drawing.Size(100, 23)
        Me.edtZrr.TabIndex = 169
        Me.edtZrr.TypeCode = "TS_USER"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl10.Location = New System.Drawing.Point(52, 422)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(60, 28)
        Me.LabelControl10.TabIndex = 170
        Me.LabelControl10.Text = "待运池" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "指定责任人"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(117, 91)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(168, 14)
        Me.LabelControl11.TabIndex = 171
        Me.LabelControl11.Text = "输入【中转地】作为本段目的地"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(506, 64)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(72, 14)
        Me.LabelControl12.TabIndex = 172
        Me.LabelControl12.Text = "二段指令信息"
        '
        'frmChaiAll
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.ClientSize = New System.Drawing.Size(808, 485)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.edtZrr)
        Me.Controls.Add(Me.CButton2)
        Me.Controls.Add(Me.CButton1)
        Me.Controls.Add(Me.edtPodCIty)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.LinkLabel19)
        Me.Controls.Add(Me.edtOrderDate)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.edtTime)
        Me.Controls.Add(Me.edtTRANS_DATE)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.edtAmount)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.edtTruckModel)
        Me.Controls.Add(Me.edtdriver1)
        Me.Controls.Add(Me.edtPod)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.edtGroupName)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.edtTruck_seq)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.edtTruck)
        Me.Controls.Add(Me.CCancelButton1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmChaiAll"
        Me.Text = "派车单-转运"
        CType(Me.edtTruck_seq.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTruck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtGroupName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtPod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTruckModel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTRANS_DATE.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTRANS_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtOrderDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtOrderDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtdriver1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtPodCIty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtZrr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CCancelButton1 As TMS.GUI.Control.CCancelButton
    Friend WithEvents edtTruck_seq As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents edtTruck As TMS.GUI.Control.CTextEdit
    Friend WithEvents edtGroupName As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents edtPod As TMS.GUI.Control.CTextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents edtTruckModel As TMS.GUI.Control.CTextEdit
    Friend WithEvents edtAmount As TMS.GUI.Control.CTextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents edtTime As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents edtTRANS_DATE As TMS.GUI.Control.CDateEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents edtOrderDate As TMS.GUI.Control.CDateEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LinkLabel19 As System.Windows.Forms.LinkLabel
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents edtdriver1 As TMS.GUI.Control.CTextEdit
    Friend WithEvents edtPodCIty As TMS.GUI.Control.CTextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CButton1 As TMS.GUI.Control.CButton
    Friend WithEvents CButton2 As TMS.GUI.Control.CButton
    Friend WithEvents edtZrr As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
End Class
