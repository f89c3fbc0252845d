<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCreateFen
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
        Me.CCancelButton1 = New TMS.GUI.Control.CCancelButton()
        Me.Label5 = New DevExpress.XtraEditors.LabelControl()
        Me.edtTruck = New TMS.GUI.Control.CTextEdit()
        Me.edtGroupName = New TMS.GUI.Control.CTextEdit()
        Me.Label3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.edtdel = New TMS.GUI.Control.CTextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.edtAmount = New TMS.GUI.Control.CTextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.edtTime = New DevExpress.XtraEditors.TimeEdit()
        Me.edtTRANS_DATE = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LinkLabel19 = New System.Windows.Forms.LinkLabel()
        Me.edtdriver1 = New TMS.GUI.Control.CTextEdit()
        Me.edtdelcity = New TMS.GUI.Control.CTextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.CButton2 = New TMS.GUI.Control.CButton()
        Me.edtpolcity = New TMS.GUI.Control.CTextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.edtPol = New TMS.GUI.Control.CTextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.edtTruck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtGroupName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtdel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTRANS_DATE.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTRANS_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtdriver1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtdelcity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtpolcity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtPol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.CCancelButton1.ButtonColor = TMS.GUI.Control.buttonColor.Info
        Me.CCancelButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CCancelButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCancelButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.CCancelButton1.Location = New System.Drawing.Point(478, 259)
        Me.CCancelButton1.Name = "CCancelButton1"
        Me.CCancelButton1.Size = New System.Drawing.Size(80, 30)
        Me.CCancelButton1.TabIndex = 12
        Me.CCancelButton1.Text = "取消(&C)"
        '
        'Label5
        '
        Me.Label5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(353, 168)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 14)
        Me.Label5.TabIndex = 145
        Me.Label5.Text = "司机"
        '
        'edtTruck
        '
        Me.edtTruck.EditValue = ""
        Me.edtTruck.EnterMoveNextControl = True
        Me.edtTruck.Location = New System.Drawing.Point(453, 188)
        Me.edtTruck.Name = "edtTruck"
        Me.edtTruck.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.edtTruck.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtTruck.Properties.Appearance.Options.UseBackColor = True
        Me.edtTruck.Properties.Appearance.Options.UseForeColor = True
        Me.edtTruck.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtTruck.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtTruck.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtTruck.Size = New System.Drawing.Size(105, 23)
        Me.edtTruck.TabIndex = 3
        Me.edtTruck.Tag = "IFM_JOB_TRANS.TRUCK_NO"
        '
        'edtGroupName
        '
        Me.edtGroupName.EnterMoveNextControl = True
        Me.edtGroupName.Location = New System.Drawing.Point(453, 135)
        Me.edtGroupName.Name = "edtGroupName"
        Me.edtGroupName.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtGroupName.Properties.Appearance.Options.UseForeColor = True
        Me.edtGroupName.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtGroupName.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtGroupName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtGroupName.Size = New System.Drawing.Size(105, 23)
        Me.edtGroupName.TabIndex = 0
        Me.edtGroupName.Tag = "IFM_JOB_TRANS.GROUP_NAME"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(353, 138)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 14)
        Me.Label3.TabIndex = 150
        Me.Label3.Text = "承运单位"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl1.Location = New System.Drawing.Point(353, 195)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(36, 14)
        Me.LabelControl1.TabIndex = 152
        Me.LabelControl1.Text = "车牌号"
        '
        'edtdel
        '
        Me.edtdel.EditValue = ""
        Me.edtdel.EnterMoveNextControl = True
        Me.edtdel.Location = New System.Drawing.Point(132, 105)
        Me.edtdel.Name = "edtdel"
        Me.edtdel.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtdel.Properties.Appearance.Options.UseForeColor = True
        Me.edtdel.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtdel.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtdel.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtdel.Size = New System.Drawing.Size(105, 23)
        Me.edtdel.TabIndex = 5
        Me.edtdel.Tag = ""
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl3.Location = New System.Drawing.Point(25, 108)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(36, 14)
        Me.LabelControl3.TabIndex = 152
        Me.LabelControl3.Text = "目的地"
        '
        'edtAmount
        '
        Me.edtAmount.EditValue = ""
        Me.edtAmount.EnterMoveNextControl = True
        Me.edtAmount.Location = New System.Drawing.Point(132, 164)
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
        Me.LabelControl4.Location = New System.Drawing.Point(24, 167)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(48, 14)
        Me.LabelControl4.TabIndex = 157
        Me.LabelControl4.Text = "外协运费"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(243, 167)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(29, 14)
        Me.LabelControl5.TabIndex = 159
        Me.LabelControl5.Text = "元/台"
        '
        'edtTime
        '
        Me.edtTime.EditValue = Nothing
        Me.edtTime.Location = New System.Drawing.Point(243, 191)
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
        Me.edtTRANS_DATE.Location = New System.Drawing.Point(132, 191)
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
        Me.LabelControl6.Location = New System.Drawing.Point(24, 194)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(48, 14)
        Me.LabelControl6.TabIndex = 157
        Me.LabelControl6.Text = "运输日期"
        '
        'LinkLabel19
        '
        Me.LinkLabel19.AutoSize = True
        Me.LinkLabel19.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel19.Location = New System.Drawing.Point(461, 107)
        Me.LinkLabel19.Name = "LinkLabel19"
        Me.LinkLabel19.Size = New System.Drawing.Size(68, 17)
        Me.LinkLabel19.TabIndex = 164
        Me.LinkLabel19.TabStop = True
        Me.LinkLabel19.Text = "选择承运人"
        '
        'edtdriver1
        '
        Me.edtdriver1.EditValue = ""
        Me.edtdriver1.EnterMoveNextControl = True
        Me.edtdriver1.Location = New System.Drawing.Point(453, 161)
        Me.edtdriver1.Name = "edtdriver1"
        Me.edtdriver1.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.edtdriver1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtdriver1.Properties.Appearance.Options.UseBackColor = True
        Me.edtdriver1.Properties.Appearance.Options.UseForeColor = True
        Me.edtdriver1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtdriver1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtdriver1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtdriver1.Size = New System.Drawing.Size(105, 23)
        Me.edtdriver1.TabIndex = 2
        Me.edtdriver1.Tag = "IFM_JOB_TRANS.DRIVER"
        '
        'edtdelcity
        '
        Me.edtdelcity.EditValue = ""
        Me.edtdelcity.EnterMoveNextControl = True
        Me.edtdelcity.Location = New System.Drawing.Point(132, 134)
        Me.edtdelcity.Name = "edtdelcity"
        Me.edtdelcity.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtdelcity.Properties.Appearance.Options.UseForeColor = True
        Me.edtdelcity.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtdelcity.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtdelcity.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtdelcity.Size = New System.Drawing.Size(105, 23)
        Me.edtdelcity.TabIndex = 6
        Me.edtdelcity.Tag = ""
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl9.Location = New System.Drawing.Point(25, 137)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(60, 14)
        Me.LabelControl9.TabIndex = 166
        Me.LabelControl9.Text = "目的地城市"
        '
        'CButton2
        '
        Me.CButton2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CButton2.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton2.Appearance.Options.UseBackColor = True
        Me.CButton2.Appearance.Options.UseBorderColor = True
        Me.CButton2.Appearance.Options.UseForeColor = True
        Me.CButton2.ButtonColor = TMS.GUI.Control.buttonColor.Succeed
        Me.CButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton2.Location = New System.Drawing.Point(353, 259)
        Me.CButton2.Name = "CButton2"
        Me.CButton2.Size = New System.Drawing.Size(97, 30)
        Me.CButton2.TabIndex = 168
        Me.CButton2.Text = "生成派车单"
        '
        'edtpolcity
        '
        Me.edtpolcity.EditValue = ""
        Me.edtpolcity.EnterMoveNextControl = True
        Me.edtpolcity.Location = New System.Drawing.Point(132, 65)
        Me.edtpolcity.Name = "edtpolcity"
        Me.edtpolcity.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtpolcity.Properties.Appearance.Options.UseForeColor = True
        Me.edtpolcity.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtpolcity.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtpolcity.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtpolcity.Size = New System.Drawing.Size(105, 23)
        Me.edtpolcity.TabIndex = 170
        Me.edtpolcity.Tag = ""
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl10.Location = New System.Drawing.Point(25, 68)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(60, 14)
        Me.LabelControl10.TabIndex = 172
        Me.LabelControl10.Text = "装车地城市"
        '
        'edtPol
        '
        Me.edtPol.EditValue = ""
        Me.edtPol.EnterMoveNextControl = True
        Me.edtPol.Location = New System.Drawing.Point(132, 36)
        Me.edtPol.Name = "edtPol"
        Me.edtPol.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtPol.Properties.Appearance.Options.UseForeColor = True
        Me.edtPol.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtPol.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtPol.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtPol.Size = New System.Drawing.Size(105, 23)
        Me.edtPol.TabIndex = 169
        Me.edtPol.Tag = ""
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.LabelControl11.Location = New System.Drawing.Point(25, 39)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(36, 14)
        Me.LabelControl11.TabIndex = 171
        Me.LabelControl11.Text = "装车地"
        '
        'frmCreateFen
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.ClientSize = New System.Drawing.Size(621, 318)
        Me.Controls.Add(Me.edtpolcity)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.edtPol)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.CButton2)
        Me.Controls.Add(Me.edtdelcity)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.LinkLabel19)
        Me.Controls.Add(Me.edtTime)
        Me.Controls.Add(Me.edtTRANS_DATE)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.edtAmount)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.edtdriver1)
        Me.Controls.Add(Me.edtdel)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.edtGroupName)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.edtTruck)
        Me.Controls.Add(Me.CCancelButton1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCreateFen"
        Me.Text = "新增分段指令"
        CType(Me.edtTruck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtGroupName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtdel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTRANS_DATE.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTRANS_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtdriver1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtdelcity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtpolcity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtPol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CCancelButton1 As TMS.GUI.Control.CCancelButton
    Friend WithEvents Label5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents edtTruck As TMS.GUI.Control.CTextEdit
    Friend WithEvents edtGroupName As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents edtdel As TMS.GUI.Control.CTextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents edtAmount As TMS.GUI.Control.CTextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents edtTime As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents edtTRANS_DATE As TMS.GUI.Control.CDateEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LinkLabel19 As System.Windows.Forms.LinkLabel
    Friend WithEvents edtdriver1 As TMS.GUI.Control.CTextEdit
    Friend WithEvents edtdelcity As TMS.GUI.Control.CTextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CButton2 As TMS.GUI.Control.CButton
    Friend WithEvents edtpolcity As TMS.GUI.Control.CTextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents edtPol As TMS.GUI.Control.CTextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
End Class
