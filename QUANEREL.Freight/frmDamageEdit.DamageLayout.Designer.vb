Partial Class frmDamageEdit
    Inherits TMS.GUI.Control.CBaseForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it Using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()


        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.Label81)
        Me.XtraTabPage1.Controls.Add(Me.edtCK)
        Me.XtraTabPage1.Controls.Add(Me.Label80)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(567, 229)
        Me.XtraTabPage1.Text = "质损商品车信息"
        '
        'CTextEdit26
        '
        Me.CTextEdit26.EnterMoveNextControl = True
        Me.CTextEdit26.Location = New System.Drawing.Point(399, 166)
        Me.CTextEdit26.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit26.Name = "CTextEdit26"
        Me.CTextEdit26.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit26.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit26.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit26.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit26.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit26.Properties.ReadOnly = True
        Me.CTextEdit26.Size = New System.Drawing.Size(160, 23)
        Me.CTextEdit26.TabIndex = 241
        Me.CTextEdit26.Tag = "IFM_DAMAGE.CAR_TRANS_NO"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(291, 168)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(100, 21)
        Me.Label39.TabIndex = 240
        Me.Label39.Text = "派车单号"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit20
        '
        Me.CTextEdit20.EnterMoveNextControl = True
        Me.CTextEdit20.Location = New System.Drawing.Point(399, 33)
        Me.CTextEdit20.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit20.Name = "CTextEdit20"
        Me.CTextEdit20.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit20.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit20.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit20.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit20.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit20.Properties.ReadOnly = True
        Me.CTextEdit20.Size = New System.Drawing.Size(160, 23)
        Me.CTextEdit20.TabIndex = 238
        Me.CTextEdit20.Tag = "IFM_DAMAGE.CAR_GROUP_NAME"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(291, 35)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(100, 21)
        Me.Label24.TabIndex = 239
        Me.Label24.Text = "承运单位"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit25
        '
        Me.CTextEdit25.EnterMoveNextControl = True
        Me.CTextEdit25.Location = New System.Drawing.Point(123, 166)
        Me.CTextEdit25.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit25.Name = "CTextEdit25"
        Me.CTextEdit25.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit25.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit25.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit25.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit25.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit25.Properties.ReadOnly = True
        Me.CTextEdit25.Size = New System.Drawing.Size(160, 23)
        Me.CTextEdit25.TabIndex = 5
        Me.CTextEdit25.Tag = "IFM_DAMAGE.CAR_POD"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(15, 168)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(100, 21)
        Me.Label38.TabIndex = 2
        Me.Label38.Text = "中转地"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit23
        '
        Me.CTextEdit23.EnterMoveNextControl = True
        Me.CTextEdit23.Location = New System.Drawing.Point(123, 139)
        Me.CTextEdit23.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit23.Name = "CTextEdit23"
        Me.CTextEdit23.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit23.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit23.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit23.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit23.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit23.Properties.ReadOnly = True
        Me.CTextEdit23.Size = New System.Drawing.Size(160, 23)
        Me.CTextEdit23.TabIndex = 5
        Me.CTextEdit23.Tag = "IFM_DAMAGE.CAR_FROM_CITY"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(15, 141)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(100, 21)
        Me.Label36.TabIndex = 2
        Me.Label36.Text = "起运地城市"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit24
        '
        Me.CTextEdit24.EnterMoveNextControl = True
        Me.CTextEdit24.Location = New System.Drawing.Point(399, 140)
        Me.CTextEdit24.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit24.Name = "CTextEdit24"
        Me.CTextEdit24.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit24.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit24.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit24.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit24.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit24.Properties.ReadOnly = True
        Me.CTextEdit24.Size = New System.Drawing.Size(160, 23)
        Me.CTextEdit24.TabIndex = 9
        Me.CTextEdit24.Tag = "IFM_DAMAGE.CAR_TO_CITY"
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(291, 142)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(100, 21)
        Me.Label37.TabIndex = 9
        Me.Label37.Text = "目的地城市"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtCF
        '
        Me.edtCF.EnterMoveNextControl = True
        Me.edtCF.Location = New System.Drawing.Point(123, 191)
        Me.edtCF.Margin = New System.Windows.Forms.Padding(2)
        Me.edtCF.Name = "edtCF"
        Me.edtCF.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtCF.Properties.Appearance.Options.UseForeColor = True
        Me.edtCF.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtCF.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtCF.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtCF.Properties.ReadOnly = True
        Me.edtCF.Size = New System.Drawing.Size(160, 23)
        Me.edtCF.TabIndex = 7
        Me.edtCF.Tag = "IFM_DAMAGE.CAR_CF"
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(15, 193)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(100, 21)
        Me.Label81.TabIndex = 52
        Me.Label81.Text = "船方记录"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtCK
        '
        Me.edtCK.EnterMoveNextControl = True
        Me.edtCK.Location = New System.Drawing.Point(399, 191)
        Me.edtCK.Margin = New System.Windows.Forms.Padding(2)
        Me.edtCK.Name = "edtCK"
        Me.edtCK.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtCK.Properties.Appearance.Options.UseForeColor = True
        Me.edtCK.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtCK.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtCK.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtCK.Properties.ReadOnly = True
        Me.edtCK.Size = New System.Drawing.Size(160, 23)
        Me.edtCK.TabIndex = 9
        Me.edtCK.Tag = "IFM_DAMAGE.CAR_CK"
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(291, 193)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(100, 21)
        Me.Label80.TabIndex = 16
        Me.Label80.Text = "出库记录"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.CTextEdit21)
        Me.XtraTabPage2.Controls.Add(Me.CTextEdit3)
        Me.XtraTabPage2.Controls.Add(Me.Label30)
        Me.XtraTabPage2.Controls.Add(Me.Label18)
        Me.XtraTabPage2.Controls.Add(Me.CTextEdit4)
        Me.XtraTabPage2.Controls.Add(Me.Label29)
        Me.XtraTabPage2.Controls.Add(Me.CComboBoxEdit2)
        Me.XtraTabPage2.Controls.Add(Me.Label20)
        Me.XtraTabPage2.Controls.Add(Me.CTextEdit7)
        Me.XtraTabPage2.Controls.Add(Me.edtDmgModel)
        Me.XtraTabPage2.Controls.Add(Me.edtFindPlace)
        Me.XtraTabPage2.Controls.Add(Me.Label52)
        Me.XtraTabPage2.Controls.Add(Me.Label58)
        Me.XtraTabPage2.Controls.Add(Me.Label53)
        Me.XtraTabPage2.Controls.Add(Me.Label57)
        Me.XtraTabPage2.Controls.Add(Me.CComboBoxEdit8)
        Me.XtraTabPage2.Controls.Add(Me.Label55)
        Me.XtraTabPage2.Controls.Add(Me.CTextEdit43)
        Me.XtraTabPage2.Controls.Add(Me.CComboBoxEdit1)
        Me.XtraTabPage2.Controls.Add(Me.Label65)
        Me.XtraTabPage2.Controls.Add(Me.Label56)
        Me.XtraTabPage2.Controls.Add(Me.CTextEdit44)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(567, 229)
        Me.XtraTabPage2.Text = "质损详情"
        '
        'CTextEdit21
        '
        Me.CTextEdit21.EnterMoveNextControl = True
        Me.CTextEdit21.Location = New System.Drawing.Point(402, 118)
        Me.CTextEdit21.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit21.Name = "CTextEdit21"
        Me.CTextEdit21.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit21.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit21.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit21.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit21.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit21.Size = New System.Drawing.Size(160, 23)
        Me.CTextEdit21.TabIndex = 240
        Me.CTextEdit21.Tag = "IFM_DAMAGE.GU_AMOUNT"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label30.Location = New System.Drawing.Point(294, 120)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(100, 21)
        Me.Label30.TabIndex = 241
        Me.Label30.Text = "估损金额"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit4
        '
        Me.CTextEdit4.EnterMoveNextControl = True
        Me.CTextEdit4.Location = New System.Drawing.Point(402, 9)
        Me.CTextEdit4.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit4.Name = "CTextEdit4"
        Me.CTextEdit4.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit4.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit4.Size = New System.Drawing.Size(160, 23)
        Me.CTextEdit4.TabIndex = 186
        Me.CTextEdit4.Tag = "IFM_DAMAGE.BAOAN_NO"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(294, 11)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(100, 21)
        Me.Label29.TabIndex = 187
        Me.Label29.Text = "报案单号"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CComboBoxEdit2
        '
        Me.CComboBoxEdit2.EditValue = ""
        Me.CComboBoxEdit2.EnterMoveNextControl = True
        Me.CComboBoxEdit2.Location = New System.Drawing.Point(402, 90)
        Me.CComboBoxEdit2.Name = "CComboBoxEdit2"
        Me.CComboBoxEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CComboBoxEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.CComboBoxEdit2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CComboBoxEdit2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CComboBoxEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CComboBoxEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CComboBoxEdit2.Properties.Items.AddRange(New Object() {"划伤", "划痕", "掉漆", "磕伤", "凹坑", "刮擦", "破裂", "疑似品质", "遗失"})
        Me.CComboBoxEdit2.Size = New System.Drawing.Size(160, 23)
        Me.CComboBoxEdit2.TabIndex = 20
        Me.CComboBoxEdit2.Tag = "IFM_DAMAGE.DMG_TYPE"
        Me.CComboBoxEdit2.TypeCode = "10001"
        '
        'edtDmgModel
        '
        Me.edtDmgModel.EditValue = ""
        Me.edtDmgModel.EnterMoveNextControl = True
        Me.edtDmgModel.Location = New System.Drawing.Point(126, 36)
        Me.edtDmgModel.Name = "edtDmgModel"
        Me.edtDmgModel.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtDmgModel.Properties.Appearance.Options.UseForeColor = True
        Me.edtDmgModel.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtDmgModel.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtDmgModel.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtDmgModel.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtDmgModel.Properties.Items.AddRange(New Object() {"前杠", "后杠", "左前杠", "右前杠", "前杠底部", "前风挡", "后风挡", "前机盖", "后机盖", "车轮", "前翼子板", "后翼子板", "左前门", "其余门", "左裙", "右裙边", "钥匙", "内室皮", "车顶", "立柱", "附件", "多数面板", "前后挡"})
        Me.edtDmgModel.Size = New System.Drawing.Size(160, 23)
        Me.edtDmgModel.TabIndex = 11
        Me.edtDmgModel.Tag = "IFM_DAMAGE.DMG_MODEL"
        Me.edtDmgModel.TypeCode = ""
        '
        'edtFindPlace
        '
        Me.edtFindPlace.EditValue = ""
        Me.edtFindPlace.EnterMoveNextControl = True
        Me.edtFindPlace.Location = New System.Drawing.Point(402, 36)
        Me.edtFindPlace.Name = "edtFindPlace"
        Me.edtFindPlace.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtFindPlace.Properties.Appearance.Options.UseForeColor = True
        Me.edtFindPlace.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtFindPlace.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtFindPlace.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtFindPlace.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtFindPlace.Properties.Items.AddRange(New Object() {"码头发现", "码头发生", "途中发现", "途中发生", "库房发现", "库房发生", "经销店发现", "经销店发生"})
        Me.edtFindPlace.Size = New System.Drawing.Size(160, 23)
        Me.edtFindPlace.TabIndex = 18
        Me.edtFindPlace.Tag = "IFM_DAMAGE.DMG_PLACE"
        Me.edtFindPlace.TypeCode = ""
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(294, 38)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(100, 21)
        Me.Label52.TabIndex = 167
        Me.Label52.Text = "发生区间"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(294, 92)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(100, 21)
        Me.Label58.TabIndex = 178
        Me.Label58.Text = "损伤类型"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(18, 38)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(100, 21)
        Me.Label53.TabIndex = 168
        Me.Label53.Text = "质损部位"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(18, 120)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(100, 21)
        Me.Label57.TabIndex = 176
        Me.Label57.Text = "质损原因归类"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CComboBoxEdit8
        '
        Me.CComboBoxEdit8.EditValue = ""
        Me.CComboBoxEdit8.EnterMoveNextControl = True
        Me.CComboBoxEdit8.Location = New System.Drawing.Point(126, 147)
        Me.CComboBoxEdit8.Name = "CComboBoxEdit8"
        Me.CComboBoxEdit8.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CComboBoxEdit8.Properties.Appearance.Options.UseForeColor = True
        Me.CComboBoxEdit8.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CComboBoxEdit8.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CComboBoxEdit8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CComboBoxEdit8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CComboBoxEdit8.Properties.Items.AddRange(New Object() {"一级损", "二级损", "全损"})
        Me.CComboBoxEdit8.Size = New System.Drawing.Size(160, 23)
        Me.CComboBoxEdit8.TabIndex = 182
        Me.CComboBoxEdit8.Tag = "IFM_DAMAGE.SSJB"
        Me.CComboBoxEdit8.TypeCode = ""
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(294, 65)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(100, 21)
        Me.Label55.TabIndex = 172
        Me.Label55.Text = "受损面积"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit43
        '
        Me.CTextEdit43.EnterMoveNextControl = True
        Me.CTextEdit43.Location = New System.Drawing.Point(402, 63)
        Me.CTextEdit43.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit43.Name = "CTextEdit43"
        Me.CTextEdit43.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit43.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit43.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit43.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit43.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit43.Size = New System.Drawing.Size(160, 23)
        Me.CTextEdit43.TabIndex = 19
        Me.CTextEdit43.Tag = "IFM_DAMAGE.DMG_MEA"
        '
        'CComboBoxEdit1
        '
        Me.CComboBoxEdit1.EditValue = ""
        Me.CComboBoxEdit1.EnterMoveNextControl = True
        Me.CComboBoxEdit1.Location = New System.Drawing.Point(126, 118)
        Me.CComboBoxEdit1.Name = "CComboBoxEdit1"
        Me.CComboBoxEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CComboBoxEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CComboBoxEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CComboBoxEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CComboBoxEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CComboBoxEdit1.Properties.Items.AddRange(New Object() {"漏检", "上下板碰擦", "开关门不规范", "捆绑操作不当", "接触不当", "保管不当（遗失）", "恶意损坏/偷盗", "原因不明小质损", "经销店找茬", "装卸碰擦事故", "场地内移车事故", "交通事故", "疑似品质问题", "磕顶事故"})
        Me.CComboBoxEdit1.Size = New System.Drawing.Size(160, 23)
        Me.CComboBoxEdit1.TabIndex = 22
        Me.CComboBoxEdit1.Tag = "IFM_DAMAGE.REASON_TYPE"
        Me.CComboBoxEdit1.TypeCode = ""
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(18, 149)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(100, 21)
        Me.Label65.TabIndex = 183
        Me.Label65.Text = "损伤级别"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(18, 92)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(100, 21)
        Me.Label56.TabIndex = 174
        Me.Label56.Text = "质损原因"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit44
        '
        Me.CTextEdit44.EnterMoveNextControl = True
        Me.CTextEdit44.Location = New System.Drawing.Point(126, 90)
        Me.CTextEdit44.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit44.Name = "CTextEdit44"
        Me.CTextEdit44.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit44.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit44.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit44.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit44.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit44.Size = New System.Drawing.Size(160, 23)
        Me.CTextEdit44.TabIndex = 21
        Me.CTextEdit44.Tag = "IFM_DAMAGE.DAMAGE_REASON"
        '
        'XtraTabPage7
        '
        Me.XtraTabPage7.Controls.Add(Me.CTextEdit22)
        Me.XtraTabPage7.Controls.Add(Me.Label31)
        Me.XtraTabPage7.Controls.Add(Me.CTextEdit19)
        Me.XtraTabPage7.Controls.Add(Me.Label35)
        Me.XtraTabPage7.Controls.Add(Me.Label42)
        Me.XtraTabPage7.Controls.Add(Me.CTextEdit31)
        Me.XtraTabPage7.Controls.Add(Me.CComboBoxEdit7)
        Me.XtraTabPage7.Controls.Add(Me.Label63)
        Me.XtraTabPage7.Controls.Add(Me.CComboBoxEdit14)
        Me.XtraTabPage7.Controls.Add(Me.Label83)
        Me.XtraTabPage7.Controls.Add(Me.CComboBoxEdit3)
        Me.XtraTabPage7.Controls.Add(Me.Label59)
        Me.XtraTabPage7.Controls.Add(Me.CDateEdit5)
        Me.XtraTabPage7.Controls.Add(Me.Label85)
        Me.XtraTabPage7.Controls.Add(Me.CTextEdit56)
        Me.XtraTabPage7.Controls.Add(Me.Label84)
        Me.XtraTabPage7.Controls.Add(Me.CTextEdit14)
        Me.XtraTabPage7.Controls.Add(Me.Label28)
        Me.XtraTabPage7.Controls.Add(Me.CTextEdit29)
        Me.XtraTabPage7.Controls.Add(Me.Label40)
        Me.XtraTabPage7.Controls.Add(Me.CTextEdit28)
        Me.XtraTabPage7.Controls.Add(Me.Label14)
        Me.XtraTabPage7.Controls.Add(Me.CTextEdit37)
        Me.XtraTabPage7.Controls.Add(Me.Label27)
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Size = New System.Drawing.Size(567, 229)
        Me.XtraTabPage7.Text = "定损和处理"
        '
        'CTextEdit22
        '
        Me.CTextEdit22.EnterMoveNextControl = True
        Me.CTextEdit22.Location = New System.Drawing.Point(123, 185)
        Me.CTextEdit22.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit22.Name = "CTextEdit22"
        Me.CTextEdit22.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit22.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit22.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit22.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit22.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit22.Size = New System.Drawing.Size(434, 23)
        Me.CTextEdit22.TabIndex = 235
        Me.CTextEdit22.Tag = "IFM_DAMAGE.GONSI_REMARK"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(19, 186)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(112, 21)
        Me.Label31.TabIndex = 236
        Me.Label31.Text = "费用备注"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit19
        '
        Me.CTextEdit19.EnterMoveNextControl = True
        Me.CTextEdit19.Location = New System.Drawing.Point(399, 131)
        Me.CTextEdit19.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit19.Name = "CTextEdit19"
        Me.CTextEdit19.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit19.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit19.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit19.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit19.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit19.Size = New System.Drawing.Size(158, 23)
        Me.CTextEdit19.TabIndex = 266
        Me.CTextEdit19.Tag = "IFM_DAMAGE.OTHER_AP_CHARGE"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(289, 130)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(101, 21)
        Me.Label35.TabIndex = 267
        Me.Label35.Text = "其他支出费用"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(289, 105)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(67, 21)
        Me.Label42.TabIndex = 261
        Me.Label42.Text = "公司承担"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit31
        '
        Me.CTextEdit31.EnterMoveNextControl = True
        Me.CTextEdit31.Location = New System.Drawing.Point(399, 104)
        Me.CTextEdit31.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit31.Name = "CTextEdit31"
        Me.CTextEdit31.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit31.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit31.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit31.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit31.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit31.Size = New System.Drawing.Size(158, 23)
        Me.CTextEdit31.TabIndex = 260
        Me.CTextEdit31.Tag = "IFM_DAMAGE.GONGSI_AMOUNT"
        '
        'CComboBoxEdit7
        '
        Me.CComboBoxEdit7.EditValue = ""
        Me.CComboBoxEdit7.EnterMoveNextControl = True
        Me.CComboBoxEdit7.Location = New System.Drawing.Point(399, 23)
        Me.CComboBoxEdit7.Name = "CComboBoxEdit7"
        Me.CComboBoxEdit7.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CComboBoxEdit7.Properties.Appearance.Options.UseForeColor = True
        Me.CComboBoxEdit7.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CComboBoxEdit7.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CComboBoxEdit7.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CComboBoxEdit7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CComboBoxEdit7.Properties.Items.AddRange(New Object() {"降价", "买断", "维修"})
        Me.CComboBoxEdit7.Size = New System.Drawing.Size(160, 23)
        Me.CComboBoxEdit7.TabIndex = 259
        Me.CComboBoxEdit7.Tag = "IFM_DAMAGE.CLFS"
        Me.CComboBoxEdit7.TypeCode = ""
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(289, 24)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(99, 21)
        Me.Label63.TabIndex = 258
        Me.Label63.Text = "处理方式"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CComboBoxEdit14
        '
        Me.CComboBoxEdit14.EditValue = ""
        Me.CComboBoxEdit14.EnterMoveNextControl = True
        Me.CComboBoxEdit14.Location = New System.Drawing.Point(123, 50)
        Me.CComboBoxEdit14.Name = "CComboBoxEdit14"
        Me.CComboBoxEdit14.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CComboBoxEdit14.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CComboBoxEdit14.Properties.Appearance.Options.UseFont = True
        Me.CComboBoxEdit14.Properties.Appearance.Options.UseForeColor = True
        Me.CComboBoxEdit14.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CComboBoxEdit14.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CComboBoxEdit14.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CComboBoxEdit14.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CComboBoxEdit14.Properties.Items.AddRange(New Object() {"", "有", "无"})
        Me.CComboBoxEdit14.Size = New System.Drawing.Size(160, 23)
        Me.CComboBoxEdit14.TabIndex = 221
        Me.CComboBoxEdit14.Tag = "IFM_DAMAGE.B_FPSD"
        Me.CComboBoxEdit14.TypeCode = ""
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(19, 51)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(101, 21)
        Me.Label83.TabIndex = 220
        Me.Label83.Text = "第三方索赔"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CComboBoxEdit3
        '
        Me.CComboBoxEdit3.EditValue = ""
        Me.CComboBoxEdit3.EnterMoveNextControl = True
        Me.CComboBoxEdit3.Location = New System.Drawing.Point(123, 77)
        Me.CComboBoxEdit3.Name = "CComboBoxEdit3"
        Me.CComboBoxEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CComboBoxEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CComboBoxEdit3.Properties.Appearance.Options.UseFont = True
        Me.CComboBoxEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.CComboBoxEdit3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CComboBoxEdit3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CComboBoxEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CComboBoxEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CComboBoxEdit3.Properties.Items.AddRange(New Object() {"", "已完成", "未完成"})
        Me.CComboBoxEdit3.Size = New System.Drawing.Size(160, 23)
        Me.CComboBoxEdit3.TabIndex = 219
        Me.CComboBoxEdit3.Tag = "IFM_DAMAGE.SSFS"
        Me.CComboBoxEdit3.TypeCode = ""
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(19, 78)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(101, 21)
        Me.Label59.TabIndex = 212
        Me.Label59.Text = "赔偿方式"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CDateEdit5
        '
        Me.CDateEdit5.EditValue = Nothing
        Me.CDateEdit5.EnterMoveNextControl = True
        Me.CDateEdit5.Location = New System.Drawing.Point(123, 104)
        Me.CDateEdit5.Name = "CDateEdit5"
        Me.CDateEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CDateEdit5.Properties.Appearance.Options.UseForeColor = True
        Me.CDateEdit5.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CDateEdit5.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CDateEdit5.Properties.CalendarTimeProperties.Appearance.Font = New System.Drawing.Font("微软雅黑", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CDateEdit5.Properties.CalendarTimeProperties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CDateEdit5.Properties.CalendarTimeProperties.Appearance.Options.UseFont = True
        Me.CDateEdit5.Properties.CalendarTimeProperties.Appearance.Options.UseForeColor = True
        Me.CDateEdit5.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.CDateEdit5.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.CDateEdit5.Properties.Mask.EditMask = "yyyy-MM-dd HH:mm:ss"
        Me.CDateEdit5.Properties.ShowClear = False
        Me.CDateEdit5.Size = New System.Drawing.Size(160, 23)
        Me.CDateEdit5.TabIndex = 242
        Me.CDateEdit5.Tag = "IFM_DAMAGE.CLWC_DATE"
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(290, 158)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(101, 21)
        Me.Label85.TabIndex = 256
        Me.Label85.Text = "产地返还金额"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit56
        '
        Me.CTextEdit56.EnterMoveNextControl = True
        Me.CTextEdit56.Location = New System.Drawing.Point(399, 158)
        Me.CTextEdit56.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit56.Name = "CTextEdit56"
        Me.CTextEdit56.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit56.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit56.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit56.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit56.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit56.Size = New System.Drawing.Size(158, 23)
        Me.CTextEdit56.TabIndex = 257
        Me.CTextEdit56.Tag = "IFM_DAMAGE.CDFH_AMOUNT"
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(20, 105)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(101, 21)
        Me.Label84.TabIndex = 211
        Me.Label84.Text = "处理完成时间"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit14
        '
        Me.CTextEdit14.EditValue = ""
        Me.CTextEdit14.EnterMoveNextControl = True
        Me.CTextEdit14.Location = New System.Drawing.Point(123, 158)
        Me.CTextEdit14.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit14.Name = "CTextEdit14"
        Me.CTextEdit14.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit14.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit14.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit14.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit14.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit14.Size = New System.Drawing.Size(434, 23)
        Me.CTextEdit14.TabIndex = 234
        Me.CTextEdit14.Tag = "IFM_DAMAGE.CDFH_REMARK"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(20, 159)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(112, 21)
        Me.Label28.TabIndex = 235
        Me.Label28.Text = "产地返还备注"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit29
        '
        Me.CTextEdit29.EditValue = ""
        Me.CTextEdit29.EnterMoveNextControl = True
        Me.CTextEdit29.Location = New System.Drawing.Point(399, 77)
        Me.CTextEdit29.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit29.Name = "CTextEdit29"
        Me.CTextEdit29.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit29.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit29.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit29.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit29.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit29.Properties.ReadOnly = True
        Me.CTextEdit29.Size = New System.Drawing.Size(158, 23)
        Me.CTextEdit29.TabIndex = 249
        Me.CTextEdit29.Tag = "IFM_DAMAGE.CL_OPERATOR"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(291, 79)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(101, 21)
        Me.Label40.TabIndex = 250
        Me.Label40.Text = "处理人员"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit28
        '
        Me.CTextEdit28.EnterMoveNextControl = True
        Me.CTextEdit28.Location = New System.Drawing.Point(123, 23)
        Me.CTextEdit28.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit28.Name = "CTextEdit28"
        Me.CTextEdit28.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit28.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit28.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit28.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit28.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit28.Size = New System.Drawing.Size(160, 23)
        Me.CTextEdit28.TabIndex = 241
        Me.CTextEdit28.Tag = "IFM_DAMAGE.SSJB_AMOUNT"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(19, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(101, 21)
        Me.Label14.TabIndex = 242
        Me.Label14.Text = "赔偿金额"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit37
        '
        Me.CTextEdit37.EnterMoveNextControl = True
        Me.CTextEdit37.Location = New System.Drawing.Point(399, 50)
        Me.CTextEdit37.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit37.Name = "CTextEdit37"
        Me.CTextEdit37.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit37.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit37.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit37.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit37.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit37.Size = New System.Drawing.Size(158, 23)
        Me.CTextEdit37.TabIndex = 184
        Me.CTextEdit37.Tag = "IFM_DAMAGE.RCCL_MODEL"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(291, 51)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(101, 21)
        Me.Label27.TabIndex = 185
        Me.Label27.Text = "责任车型"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '

    End Sub

End Class
