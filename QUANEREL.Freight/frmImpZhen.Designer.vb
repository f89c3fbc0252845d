<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImpZhen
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
        Me.CConfirmButton1 = New TMS.GUI.Control.CConfirmButton()
        Me.CCancelButton1 = New TMS.GUI.Control.CCancelButton()
        Me.edtCustomer = New TMS.GUI.Control.CPopupEdit()
        Me.edtBrand = New TMS.GUI.Control.CComboBoxEdit()
        Me.edtPol = New TMS.GUI.Control.CTextEdit()
        Me.edtFromCity = New TMS.GUI.Control.CTextEdit()
        Me.chk1 = New TMS.GUI.Control.CCheckEdit()
        CType(Me.edtCustomer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtBrand.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtPol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtFromCity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CConfirmButton1
        '
        Me.CConfirmButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CConfirmButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CConfirmButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CConfirmButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CConfirmButton1.Appearance.Options.UseBackColor = True
        Me.CConfirmButton1.Appearance.Options.UseBorderColor = True
        Me.CConfirmButton1.Appearance.Options.UseForeColor = True
        Me.CConfirmButton1.ButtonColor = TMS.GUI.Control.buttonColor.blueButton
        Me.CConfirmButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CConfirmButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CConfirmButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.CConfirmButton1.Location = New System.Drawing.Point(481, 144)
        Me.CConfirmButton1.Name = "CConfirmButton1"
        Me.CConfirmButton1.Size = New System.Drawing.Size(80, 30)
        Me.CConfirmButton1.TabIndex = 188
        Me.CConfirmButton1.Text = "确定(&O)"
        '
        'CCancelButton1
        '
        Me.CCancelButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CCancelButton1.Appearance.BackColor = System.Drawing.Color.White
        Me.CCancelButton1.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CCancelButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CCancelButton1.Appearance.Options.UseBackColor = True
        Me.CCancelButton1.Appearance.Options.UseBorderColor = True
        Me.CCancelButton1.Appearance.Options.UseForeColor = True
        Me.CCancelButton1.ButtonColor = TMS.GUI.Control.buttonColor.whiteButton
        Me.CCancelButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CCancelButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCancelButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.CCancelButton1.Location = New System.Drawing.Point(579, 144)
        Me.CCancelButton1.Name = "CCancelButton1"
        Me.CCancelButton1.Size = New System.Drawing.Size(80, 30)
        Me.CCancelButton1.TabIndex = 187
        Me.CCancelButton1.Text = "取消(&C)"
        '
        'edtCustomer
        '
        Me.edtCustomer.EnterMoveNextControl = True
        Me.edtCustomer.Location = New System.Drawing.Point(37, 69)
        Me.edtCustomer.Name = "edtCustomer"
        Me.edtCustomer.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtCustomer.Properties.Appearance.Options.UseForeColor = True
        Me.edtCustomer.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtCustomer.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtCustomer.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtCustomer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtCustomer.Properties.NullValuePrompt = "客户名称"
        Me.edtCustomer.Properties.NullValuePromptShowForEmptyValue = True
        Me.edtCustomer.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.edtCustomer.Size = New System.Drawing.Size(160, 23)
        Me.edtCustomer.TabIndex = 189
        Me.edtCustomer.Tag = ""
        Me.edtCustomer.TypeCode = "TS_CUSTOMER"
        '
        'edtBrand
        '
        Me.edtBrand.EnterMoveNextControl = True
        Me.edtBrand.Location = New System.Drawing.Point(203, 69)
        Me.edtBrand.Name = "edtBrand"
        Me.edtBrand.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtBrand.Properties.Appearance.Options.UseForeColor = True
        Me.edtBrand.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtBrand.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtBrand.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtBrand.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtBrand.Properties.NullValuePrompt = "品牌"
        Me.edtBrand.Properties.NullValuePromptShowForEmptyValue = True
        Me.edtBrand.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.edtBrand.Size = New System.Drawing.Size(123, 23)
        Me.edtBrand.TabIndex = 190
        Me.edtBrand.TypeCode = Nothing
        '
        'edtPol
        '
        Me.edtPol.EnterMoveNextControl = True
        Me.edtPol.Location = New System.Drawing.Point(332, 69)
        Me.edtPol.Name = "edtPol"
        Me.edtPol.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtPol.Properties.Appearance.Options.UseForeColor = True
        Me.edtPol.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtPol.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtPol.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtPol.Properties.NullValuePrompt = "装车地"
        Me.edtPol.Properties.NullValuePromptShowForEmptyValue = True
        Me.edtPol.Size = New System.Drawing.Size(140, 23)
        Me.edtPol.TabIndex = 191
        '
        'edtFromCity
        '
        Me.edtFromCity.EnterMoveNextControl = True
        Me.edtFromCity.Location = New System.Drawing.Point(481, 69)
        Me.edtFromCity.Name = "edtFromCity"
        Me.edtFromCity.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtFromCity.Properties.Appearance.Options.UseForeColor = True
        Me.edtFromCity.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtFromCity.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtFromCity.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtFromCity.Properties.NullValuePrompt = "装车地城市"
        Me.edtFromCity.Properties.NullValuePromptShowForEmptyValue = True
        Me.edtFromCity.Size = New System.Drawing.Size(140, 23)
        Me.edtFromCity.TabIndex = 192
        '
        'chk1
        '
        Me.chk1.EnterMoveNextControl = True
        Me.chk1.Location = New System.Drawing.Point(44, 155)
        Me.chk1.Name = "chk1"
        Me.chk1.Properties.Caption = "不限制"
        Me.chk1.Size = New System.Drawing.Size(105, 19)
        Me.chk1.TabIndex = 193
        '
        'frmImpZhen
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(671, 190)
        Me.Controls.Add(Me.chk1)
        Me.Controls.Add(Me.edtFromCity)
        Me.Controls.Add(Me.edtPol)
        Me.Controls.Add(Me.edtBrand)
        Me.Controls.Add(Me.edtCustomer)
        Me.Controls.Add(Me.CConfirmButton1)
        Me.Controls.Add(Me.CCancelButton1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmImpZhen"
        Me.Text = "导入数据初始化"
        CType(Me.edtCustomer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtBrand.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtPol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtFromCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CConfirmButton1 As TMS.GUI.Control.CConfirmButton
    Friend WithEvents CCancelButton1 As TMS.GUI.Control.CCancelButton
    Friend WithEvents edtCustomer As TMS.GUI.Control.CPopupEdit
    Friend WithEvents edtBrand As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents edtPol As TMS.GUI.Control.CTextEdit
    Friend WithEvents edtFromCity As TMS.GUI.Control.CTextEdit
    Friend WithEvents chk1 As TMS.GUI.Control.CCheckEdit

End Class
