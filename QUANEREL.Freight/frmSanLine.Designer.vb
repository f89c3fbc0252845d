<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSanLine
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
        Me.CSaveButton1 = New TMS.GUI.Control.CSaveButton()
        Me.CCloseButton1 = New TMS.GUI.Control.CCloseButton()
        Me.CComboBoxEdit2 = New TMS.GUI.Control.CComboBoxEdit()
        Me.CComboBoxEdit1 = New TMS.GUI.Control.CComboBoxEdit()
        Me.CTextEdit6 = New TMS.GUI.Control.CTextEdit()
        Me.CTextEdit5 = New TMS.GUI.Control.CTextEdit()
        Me.CTextEdit3 = New TMS.GUI.Control.CTextEdit()
        Me.CTextEdit2 = New TMS.GUI.Control.CTextEdit()
        Me.CmruEdit4 = New TMS.GUI.Control.CMRUEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CmruEdit3 = New TMS.GUI.Control.CMRUEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.edtCustomer = New TMS.GUI.Control.CPopupEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CTextEdit4 = New TMS.GUI.Control.CTextEdit()
        Me.CTextEdit1 = New TMS.GUI.Control.CTextEdit()
        Me.CmruEdit2 = New TMS.GUI.Control.CMRUEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        CType(Me.CComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmruEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmruEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCustomer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmruEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CSaveButton1
        '
        Me.CSaveButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CSaveButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSaveButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSaveButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSaveButton1.Appearance.Options.UseBackColor = True
        Me.CSaveButton1.Appearance.Options.UseBorderColor = True
        Me.CSaveButton1.Appearance.Options.UseForeColor = True
        Me.CSaveButton1.ButtonColor = TMS.GUI.Control.buttonColor.SaveColor
        Me.CSaveButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CSaveButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSaveButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.CSaveButton1.Location = New System.Drawing.Point(815, 599)
        Me.CSaveButton1.Name = "CSaveButton1"
        Me.CSaveButton1.Size = New System.Drawing.Size(80, 30)
        Me.CSaveButton1.TabIndex = 33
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
        Me.CCloseButton1.ButtonColor = TMS.GUI.Control.buttonColor.CloseColor
        Me.CCloseButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CCloseButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCloseButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.CCloseButton1.Location = New System.Drawing.Point(901, 599)
        Me.CCloseButton1.Name = "CCloseButton1"
        Me.CCloseButton1.Size = New System.Drawing.Size(80, 30)
        Me.CCloseButton1.TabIndex = 34
        Me.CCloseButton1.Text = "关闭(&C)"
        '
        'CComboBoxEdit2
        '
        Me.CComboBoxEdit2.EditValue = "自提"
        Me.CComboBoxEdit2.EnterMoveNextControl = True
        Me.CComboBoxEdit2.Location = New System.Drawing.Point(527, 89)
        Me.CComboBoxEdit2.Name = "CComboBoxEdit2"
        Me.CComboBoxEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CComboBoxEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.CComboBoxEdit2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CComboBoxEdit2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CComboBoxEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CComboBoxEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CComboBoxEdit2.Properties.Items.AddRange(New Object() {"自提", "送车"})
        Me.CComboBoxEdit2.Properties.NullValuePrompt = "送车方式"
        Me.CComboBoxEdit2.Properties.NullValuePromptShowForEmptyValue = True
        Me.CComboBoxEdit2.Size = New System.Drawing.Size(81, 23)
        Me.CComboBoxEdit2.TabIndex = 10
        Me.CComboBoxEdit2.Tag = "IFM_PRE_LIST.SONG_TYPE"
        Me.CComboBoxEdit2.TypeCode = Nothing
        '
        'CComboBoxEdit1
        '
        Me.CComboBoxEdit1.EditValue = "提车"
        Me.CComboBoxEdit1.EnterMoveNextControl = True
        Me.CComboBoxEdit1.Location = New System.Drawing.Point(527, 60)
        Me.CComboBoxEdit1.Name = "CComboBoxEdit1"
        Me.CComboBoxEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CComboBoxEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CComboBoxEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CComboBoxEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CComboBoxEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CComboBoxEdit1.Properties.Items.AddRange(New Object() {"提车", "接车"})
        Me.CComboBoxEdit1.Properties.NullValuePrompt = "提车方式"
        Me.CComboBoxEdit1.Properties.NullValuePromptShowForEmptyValue = True
        Me.CComboBoxEdit1.Size = New System.Drawing.Size(81, 23)
        Me.CComboBoxEdit1.TabIndex = 6
        Me.CComboBoxEdit1.Tag = "IFM_PRE_LIST.JIE_TYPE"
        Me.CComboBoxEdit1.TypeCode = Nothing
        '
        'CTextEdit6
        '
        Me.CTextEdit6.EnterMoveNextControl = True
        Me.CTextEdit6.Location = New System.Drawing.Point(614, 88)
        Me.CTextEdit6.Name = "CTextEdit6"
        Me.CTextEdit6.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit6.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit6.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit6.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit6.Properties.NullValuePrompt = "送车联系方式"
        Me.CTextEdit6.Properties.NullValuePromptShowForEmptyValue = True
        Me.CTextEdit6.Size = New System.Drawing.Size(300, 23)
        Me.CTextEdit6.TabIndex = 11
        Me.CTextEdit6.Tag = "IFM_PRE_LIST.DEL_CONTACT"
        '
        'CTextEdit5
        '
        Me.CTextEdit5.EnterMoveNextControl = True
        Me.CTextEdit5.Location = New System.Drawing.Point(614, 60)
        Me.CTextEdit5.Name = "CTextEdit5"
        Me.CTextEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit5.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit5.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit5.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit5.Properties.NullValuePrompt = "接车联系方式"
        Me.CTextEdit5.Properties.NullValuePromptShowForEmptyValue = True
        Me.CTextEdit5.Size = New System.Drawing.Size(300, 23)
        Me.CTextEdit5.TabIndex = 7
        Me.CTextEdit5.Tag = "IFM_PRE_LIST.POL_CONTACT"
        '
        'CTextEdit3
        '
        Me.CTextEdit3.EnterMoveNextControl = True
        Me.CTextEdit3.Location = New System.Drawing.Point(400, 89)
        Me.CTextEdit3.Name = "CTextEdit3"
        Me.CTextEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit3.Properties.NullValuePrompt = "目的地城市"
        Me.CTextEdit3.Properties.NullValuePromptShowForEmptyValue = True
        Me.CTextEdit3.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit3.TabIndex = 9
        Me.CTextEdit3.Tag = "IFM_PRE_LIST.TO_CITY"
        '
        'CTextEdit2
        '
        Me.CTextEdit2.EnterMoveNextControl = True
        Me.CTextEdit2.Location = New System.Drawing.Point(400, 60)
        Me.CTextEdit2.Name = "CTextEdit2"
        Me.CTextEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit2.Properties.NullValuePrompt = "装车地城市"
        Me.CTextEdit2.Properties.NullValuePromptShowForEmptyValue = True
        Me.CTextEdit2.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit2.TabIndex = 5
        Me.CTextEdit2.Tag = "IFM_PRE_LIST.FROM_CITY"
        '
        'CmruEdit4
        '
        Me.CmruEdit4.EnterMoveNextControl = True
        Me.CmruEdit4.Location = New System.Drawing.Point(134, 89)
        Me.CmruEdit4.Name = "CmruEdit4"
        Me.CmruEdit4.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CmruEdit4.Properties.Appearance.Options.UseForeColor = True
        Me.CmruEdit4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CmruEdit4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CmruEdit4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CmruEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmruEdit4.Size = New System.Drawing.Size(260, 23)
        Me.CmruEdit4.TabIndex = 8
        Me.CmruEdit4.Tag = "IFM_PRE_LIST.DEL"
        Me.CmruEdit4.TypeCode = "TS_DEL"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(70, 92)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 17)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "目的地"
        '
        'CmruEdit3
        '
        Me.CmruEdit3.EnterMoveNextControl = True
        Me.CmruEdit3.Location = New System.Drawing.Point(134, 60)
        Me.CmruEdit3.Name = "CmruEdit3"
        Me.CmruEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CmruEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.CmruEdit3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CmruEdit3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CmruEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CmruEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmruEdit3.Size = New System.Drawing.Size(260, 23)
        Me.CmruEdit3.TabIndex = 4
        Me.CmruEdit3.Tag = "IFM_PRE_LIST.POL"
        Me.CmruEdit3.TypeCode = "TS_DEL"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(70, 63)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 17)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "装车地"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.Location = New System.Drawing.Point(713, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 17)
        Me.Label6.TabIndex = 81
        Me.Label6.Text = "车架号"
        '
        'edtCustomer
        '
        Me.edtCustomer.EnterMoveNextControl = True
        Me.edtCustomer.Location = New System.Drawing.Point(134, 31)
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
        Me.edtCustomer.TabIndex = 0
        Me.edtCustomer.Tag = "IFM_PRE_LIST.CUSTOMER"
        Me.edtCustomer.TypeCode = "TS_CUSTOMER"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.Location = New System.Drawing.Point(328, 34)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 17)
        Me.Label8.TabIndex = 80
        Me.Label8.Text = "品牌车型"
        '
        'CTextEdit4
        '
        Me.CTextEdit4.EnterMoveNextControl = True
        Me.CTextEdit4.Location = New System.Drawing.Point(764, 31)
        Me.CTextEdit4.Name = "CTextEdit4"
        Me.CTextEdit4.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit4.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit4.Properties.NullValuePrompt = "车架号/二手车车牌号"
        Me.CTextEdit4.Properties.NullValuePromptShowForEmptyValue = True
        Me.CTextEdit4.Size = New System.Drawing.Size(150, 23)
        Me.CTextEdit4.TabIndex = 3
        Me.CTextEdit4.Tag = "IFM_PRE_LIST.VIN"
        '
        'CTextEdit1
        '
        Me.CTextEdit1.EnterMoveNextControl = True
        Me.CTextEdit1.Location = New System.Drawing.Point(526, 31)
        Me.CTextEdit1.Name = "CTextEdit1"
        Me.CTextEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit1.Properties.NullValuePrompt = "车型"
        Me.CTextEdit1.Properties.NullValuePromptShowForEmptyValue = True
        Me.CTextEdit1.Size = New System.Drawing.Size(174, 23)
        Me.CTextEdit1.TabIndex = 2
        Me.CTextEdit1.Tag = "IFM_PRE_LIST.CAR_MODEL"
        '
        'CmruEdit2
        '
        Me.CmruEdit2.EnterMoveNextControl = True
        Me.CmruEdit2.Location = New System.Drawing.Point(400, 31)
        Me.CmruEdit2.Name = "CmruEdit2"
        Me.CmruEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CmruEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.CmruEdit2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CmruEdit2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CmruEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CmruEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CmruEdit2.Properties.NullValuePrompt = "品牌"
        Me.CmruEdit2.Properties.NullValuePromptShowForEmptyValue = True
        Me.CmruEdit2.Size = New System.Drawing.Size(120, 23)
        Me.CmruEdit2.TabIndex = 1
        Me.CmruEdit2.Tag = "IFM_PRE_LIST.BRAND"
        Me.CmruEdit2.TypeCode = "TS_BRAND"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(58, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 17)
        Me.Label2.TabIndex = 79
        Me.Label2.Text = "客户名称"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.Location = New System.Drawing.Point(70, 143)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 26)
        Me.Label9.TabIndex = 106
        Me.Label9.Text = "计划安排"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(61, 184)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(874, 399)
        Me.FlowLayoutPanel1.TabIndex = 126
        '
        'frmSanLine
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1004, 645)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.edtCustomer)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.CTextEdit4)
        Me.Controls.Add(Me.CTextEdit1)
        Me.Controls.Add(Me.CmruEdit2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CComboBoxEdit2)
        Me.Controls.Add(Me.CComboBoxEdit1)
        Me.Controls.Add(Me.CTextEdit6)
        Me.Controls.Add(Me.CTextEdit5)
        Me.Controls.Add(Me.CTextEdit3)
        Me.Controls.Add(Me.CTextEdit2)
        Me.Controls.Add(Me.CmruEdit4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CmruEdit3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CCloseButton1)
        Me.Controls.Add(Me.CSaveButton1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.LookAndFeel.SkinName = "Lilian"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSanLine"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "运输计划"
        CType(Me.CComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmruEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmruEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCustomer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmruEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CSaveButton1 As TMS.GUI.Control.CSaveButton
    Friend WithEvents CCloseButton1 As TMS.GUI.Control.CCloseButton
    Friend WithEvents CComboBoxEdit2 As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents CComboBoxEdit1 As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents CTextEdit6 As TMS.GUI.Control.CTextEdit
    Friend WithEvents CTextEdit5 As TMS.GUI.Control.CTextEdit
    Friend WithEvents CTextEdit3 As TMS.GUI.Control.CTextEdit
    Friend WithEvents CTextEdit2 As TMS.GUI.Control.CTextEdit
    Friend WithEvents CmruEdit4 As TMS.GUI.Control.CMRUEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CmruEdit3 As TMS.GUI.Control.CMRUEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents edtCustomer As TMS.GUI.Control.CPopupEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit4 As TMS.GUI.Control.CTextEdit
    Friend WithEvents CTextEdit1 As TMS.GUI.Control.CTextEdit
    Friend WithEvents CmruEdit2 As TMS.GUI.Control.CMRUEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
End Class
