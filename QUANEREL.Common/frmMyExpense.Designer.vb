<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMyExpense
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.CTextEdit1 = New TMS.GUI.Control.CTextEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.CTextEdit2 = New TMS.GUI.Control.CTextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.CTextEdit3 = New TMS.GUI.Control.CTextEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.CTextEdit4 = New TMS.GUI.Control.CTextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.CTextEdit5 = New TMS.GUI.Control.CTextEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.CTextEdit6 = New TMS.GUI.Control.CTextEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.edtCHANGE_AMOUNT = New TMS.GUI.Control.CTextEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.CTextEdit8 = New TMS.GUI.Control.CTextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.CTextEdit9 = New TMS.GUI.Control.CTextEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.CTextEdit10 = New TMS.GUI.Control.CTextEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.CTextEdit11 = New TMS.GUI.Control.CTextEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.CTextEdit12 = New TMS.GUI.Control.CTextEdit
        Me.Label13 = New System.Windows.Forms.Label
        Me.CTextEdit13 = New TMS.GUI.Control.CTextEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.edtEXP_FOR = New TMS.GUI.Control.CTextEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.edtEXP_REMARK = New TMS.GUI.Control.CTextEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.edtCHANGE_REMARK = New TMS.GUI.Control.CTextEdit
        Me.grdData = New TMS.GUI.Control.CGridControl(Me.components)
        Me.grvData = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.btnAdd = New TMS.GUI.Control.CButton
        Me.btnRemove = New TMS.GUI.Control.CButton
        Me.CButton3 = New TMS.GUI.Control.CButton
        Me.CButton5 = New TMS.GUI.Control.CButton
        Me.CSaveButton1 = New TMS.GUI.Control.CSaveButton
        Me.CCloseButton1 = New TMS.GUI.Control.CCloseButton
        Me.btnDel = New TMS.GUI.Control.CDeleteButton
        Me.btnApply = New TMS.GUI.Control.CButton
        Me.btnUnApply = New TMS.GUI.Control.CButton
        Me.btnPay = New TMS.GUI.Control.CButton
        Me.btnUnpay = New TMS.GUI.Control.CButton
        Me.btnUnApprove = New TMS.GUI.Control.CButton
        Me.btnApprove = New TMS.GUI.Control.CButton
        Me.lkRefreshAmountOri = New System.Windows.Forms.LinkLabel
        Me.CPrintButton1 = New TMS.GUI.Control.CPrintButton
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.Label17 = New System.Windows.Forms.Label
        Me.CTextEdit7 = New TMS.GUI.Control.CTextEdit
        CType(Me.CTextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCHANGE_AMOUNT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtEXP_FOR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtEXP_REMARK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCHANGE_REMARK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(41, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "报销单编号"
        '
        'CTextEdit1
        '
        Me.CTextEdit1.EnterMoveNextControl = True
        Me.CTextEdit1.Location = New System.Drawing.Point(137, 55)
        Me.CTextEdit1.Name = "CTextEdit1"
        Me.CTextEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit1.Properties.ReadOnly = True
        Me.CTextEdit1.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit1.TabIndex = 1
        Me.CTextEdit1.Tag = "IFM_EXPENSE.EXP_NO"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(41, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 17)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "报销单类型"
        '
        'CTextEdit2
        '
        Me.CTextEdit2.EnterMoveNextControl = True
        Me.CTextEdit2.Location = New System.Drawing.Point(137, 28)
        Me.CTextEdit2.Name = "CTextEdit2"
        Me.CTextEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit2.Properties.ReadOnly = True
        Me.CTextEdit2.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit2.TabIndex = 1
        Me.CTextEdit2.Tag = "IFM_EXPENSE.EXP_TYPE"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(283, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 14)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "报销单状态"
        '
        'CTextEdit3
        '
        Me.CTextEdit3.EnterMoveNextControl = True
        Me.CTextEdit3.Location = New System.Drawing.Point(379, 55)
        Me.CTextEdit3.Name = "CTextEdit3"
        Me.CTextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CTextEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit3.Properties.Appearance.Options.UseFont = True
        Me.CTextEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit3.Properties.ReadOnly = True
        Me.CTextEdit3.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit3.TabIndex = 1
        Me.CTextEdit3.Tag = "IFM_EXPENSE.EXP_STATUS"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(283, 85)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 17)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "原始金额"
        '
        'CTextEdit4
        '
        Me.CTextEdit4.EnterMoveNextControl = True
        Me.CTextEdit4.Location = New System.Drawing.Point(379, 82)
        Me.CTextEdit4.Name = "CTextEdit4"
        Me.CTextEdit4.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit4.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit4.Properties.ReadOnly = True
        Me.CTextEdit4.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit4.TabIndex = 1
        Me.CTextEdit4.Tag = "IFM_EXPENSE.ORI_AMOUNT"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(527, 58)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 17)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "审批人"
        '
        'CTextEdit5
        '
        Me.CTextEdit5.EnterMoveNextControl = True
        Me.CTextEdit5.Location = New System.Drawing.Point(623, 55)
        Me.CTextEdit5.Name = "CTextEdit5"
        Me.CTextEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit5.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit5.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit5.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit5.Properties.ReadOnly = True
        Me.CTextEdit5.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit5.TabIndex = 1
        Me.CTextEdit5.Tag = "IFM_EXPENSE.APPROVE_BY"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(527, 85)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 17)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "审批日期"
        '
        'CTextEdit6
        '
        Me.CTextEdit6.EnterMoveNextControl = True
        Me.CTextEdit6.Location = New System.Drawing.Point(623, 82)
        Me.CTextEdit6.Name = "CTextEdit6"
        Me.CTextEdit6.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit6.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit6.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit6.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit6.Properties.ReadOnly = True
        Me.CTextEdit6.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit6.TabIndex = 1
        Me.CTextEdit6.Tag = "IFM_EXPENSE.APPROVE_DATE"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(283, 112)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 17)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "调整金额"
        '
        'edtCHANGE_AMOUNT
        '
        Me.edtCHANGE_AMOUNT.EnterMoveNextControl = True
        Me.edtCHANGE_AMOUNT.Location = New System.Drawing.Point(379, 109)
        Me.edtCHANGE_AMOUNT.Name = "edtCHANGE_AMOUNT"
        Me.edtCHANGE_AMOUNT.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtCHANGE_AMOUNT.Properties.Appearance.Options.UseForeColor = True
        Me.edtCHANGE_AMOUNT.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtCHANGE_AMOUNT.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtCHANGE_AMOUNT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtCHANGE_AMOUNT.Size = New System.Drawing.Size(120, 23)
        Me.edtCHANGE_AMOUNT.TabIndex = 1
        Me.edtCHANGE_AMOUNT.Tag = "IFM_EXPENSE.CHANGE_AMOUNT"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(41, 85)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 17)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "申请人"
        '
        'CTextEdit8
        '
        Me.CTextEdit8.EnterMoveNextControl = True
        Me.CTextEdit8.Location = New System.Drawing.Point(137, 82)
        Me.CTextEdit8.Name = "CTextEdit8"
        Me.CTextEdit8.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit8.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit8.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit8.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit8.Properties.ReadOnly = True
        Me.CTextEdit8.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit8.TabIndex = 1
        Me.CTextEdit8.Tag = "IFM_EXPENSE.APPLY_BY"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(527, 139)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 17)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "付款人"
        '
        'CTextEdit9
        '
        Me.CTextEdit9.EnterMoveNextControl = True
        Me.CTextEdit9.Location = New System.Drawing.Point(623, 136)
        Me.CTextEdit9.Name = "CTextEdit9"
        Me.CTextEdit9.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit9.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit9.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit9.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit9.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit9.Properties.ReadOnly = True
        Me.CTextEdit9.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit9.TabIndex = 1
        Me.CTextEdit9.Tag = "IFM_EXPENSE.PAY_BY"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(41, 112)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 17)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "申请日期"
        '
        'CTextEdit10
        '
        Me.CTextEdit10.EnterMoveNextControl = True
        Me.CTextEdit10.Location = New System.Drawing.Point(137, 109)
        Me.CTextEdit10.Name = "CTextEdit10"
        Me.CTextEdit10.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit10.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit10.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit10.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit10.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit10.Properties.ReadOnly = True
        Me.CTextEdit10.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit10.TabIndex = 1
        Me.CTextEdit10.Tag = "IFM_EXPENSE.APPLY_DATE"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(283, 139)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 17)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "实际付款金额"
        '
        'CTextEdit11
        '
        Me.CTextEdit11.EnterMoveNextControl = True
        Me.CTextEdit11.Location = New System.Drawing.Point(379, 136)
        Me.CTextEdit11.Name = "CTextEdit11"
        Me.CTextEdit11.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit11.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit11.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit11.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit11.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit11.Properties.ReadOnly = True
        Me.CTextEdit11.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit11.TabIndex = 1
        Me.CTextEdit11.Tag = "IFM_EXPENSE.EXP_AMOUNT"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(527, 166)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 17)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "付款日期"
        '
        'CTextEdit12
        '
        Me.CTextEdit12.EnterMoveNextControl = True
        Me.CTextEdit12.Location = New System.Drawing.Point(623, 163)
        Me.CTextEdit12.Name = "CTextEdit12"
        Me.CTextEdit12.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit12.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit12.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit12.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit12.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit12.Properties.ReadOnly = True
        Me.CTextEdit12.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit12.TabIndex = 1
        Me.CTextEdit12.Tag = "IFM_EXPENSE.PAY_DATE"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(760, 139)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 17)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "付款单号"
        '
        'CTextEdit13
        '
        Me.CTextEdit13.EnterMoveNextControl = True
        Me.CTextEdit13.Location = New System.Drawing.Point(856, 136)
        Me.CTextEdit13.Name = "CTextEdit13"
        Me.CTextEdit13.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit13.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit13.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit13.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit13.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit13.Properties.ReadOnly = True
        Me.CTextEdit13.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit13.TabIndex = 1
        Me.CTextEdit13.Tag = "IFM_EXPENSE.PAY_NO"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(37, 139)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 17)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "收款方(原报销人)"
        '
        'edtEXP_FOR
        '
        Me.edtEXP_FOR.EnterMoveNextControl = True
        Me.edtEXP_FOR.Location = New System.Drawing.Point(137, 136)
        Me.edtEXP_FOR.Name = "edtEXP_FOR"
        Me.edtEXP_FOR.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtEXP_FOR.Properties.Appearance.Options.UseForeColor = True
        Me.edtEXP_FOR.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtEXP_FOR.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtEXP_FOR.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtEXP_FOR.Size = New System.Drawing.Size(120, 23)
        Me.edtEXP_FOR.TabIndex = 1
        Me.edtEXP_FOR.Tag = "IFM_EXPENSE.EXP_FOR"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(41, 193)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 17)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "报销备注"
        '
        'edtEXP_REMARK
        '
        Me.edtEXP_REMARK.EnterMoveNextControl = True
        Me.edtEXP_REMARK.Location = New System.Drawing.Point(137, 190)
        Me.edtEXP_REMARK.Name = "edtEXP_REMARK"
        Me.edtEXP_REMARK.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtEXP_REMARK.Properties.Appearance.Options.UseForeColor = True
        Me.edtEXP_REMARK.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtEXP_REMARK.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtEXP_REMARK.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtEXP_REMARK.Size = New System.Drawing.Size(362, 23)
        Me.edtEXP_REMARK.TabIndex = 1
        Me.edtEXP_REMARK.Tag = "IFM_EXPENSE.EXP_REMARK"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(41, 166)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 17)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "调整备注"
        '
        'edtCHANGE_REMARK
        '
        Me.edtCHANGE_REMARK.EnterMoveNextControl = True
        Me.edtCHANGE_REMARK.Location = New System.Drawing.Point(137, 163)
        Me.edtCHANGE_REMARK.Name = "edtCHANGE_REMARK"
        Me.edtCHANGE_REMARK.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtCHANGE_REMARK.Properties.Appearance.Options.UseForeColor = True
        Me.edtCHANGE_REMARK.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtCHANGE_REMARK.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtCHANGE_REMARK.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtCHANGE_REMARK.Size = New System.Drawing.Size(362, 23)
        Me.edtCHANGE_REMARK.TabIndex = 1
        Me.edtCHANGE_REMARK.Tag = "IFM_EXPENSE.CHANGE_REMARK"
        '
        'grdData
        '
        Me.grdData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdData.BizType = ""
        Me.grdData.CanExport = True
        Me.grdData.CanF1Copy = False
        Me.grdData.CanPrint = False
        Me.grdData.Location = New System.Drawing.Point(12, 230)
        Me.grdData.MainView = Me.grvData
        Me.grdData.Name = "grdData"
        Me.grdData.QuickUpdateView = False
        Me.grdData.ShowRowNumber = True
        Me.grdData.Size = New System.Drawing.Size(990, 338)
        Me.grdData.TabIndex = 2
        Me.grdData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvData})
        '
        'grvData
        '
        Me.grvData.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvData.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grvData.Appearance.FocusedRow.Options.UseBackColor = True
        Me.grvData.Appearance.FocusedRow.Options.UseFont = True
        Me.grvData.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvData.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.grvData.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvData.Appearance.OddRow.Options.UseBackColor = True
        Me.grvData.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grvData.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.grvData.Appearance.Row.Options.UseFont = True
        Me.grvData.Appearance.Row.Options.UseForeColor = True
        Me.grvData.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvData.Appearance.SelectedRow.Options.UseBackColor = True
        Me.grvData.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.grvData.GridControl = Me.grdData
        Me.grvData.GroupRowHeight = 28
        Me.grvData.IndicatorWidth = 40
        Me.grvData.Name = "grvData"
        Me.grvData.OptionsPrint.AutoWidth = False
        Me.grvData.OptionsSelection.MultiSelect = True
        Me.grvData.OptionsView.EnableAppearanceOddRow = True
        Me.grvData.OptionsView.ShowFooter = True
        Me.grvData.OptionsView.ShowGroupPanel = False
        Me.grvData.RowHeight = 28
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.btnAdd.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.btnAdd.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnAdd.Appearance.Options.UseBackColor = True
        Me.btnAdd.Appearance.Options.UseBorderColor = True
        Me.btnAdd.Appearance.Options.UseForeColor = True
        Me.btnAdd.ButtonColor = TMS.GUI.Control.buttonColor.Add
        Me.btnAdd.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdd.Location = New System.Drawing.Point(840, 201)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 3
        Me.btnAdd.Text = "添加明细"
        '
        'btnRemove
        '
        Me.btnRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRemove.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnRemove.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.btnRemove.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnRemove.Appearance.Options.UseBackColor = True
        Me.btnRemove.Appearance.Options.UseBorderColor = True
        Me.btnRemove.Appearance.Options.UseForeColor = True
        Me.btnRemove.ButtonColor = TMS.GUI.Control.buttonColor.Minus
        Me.btnRemove.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnRemove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRemove.Location = New System.Drawing.Point(921, 201)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(75, 23)
        Me.btnRemove.TabIndex = 4
        Me.btnRemove.Text = "移除明细"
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
        Me.CButton3.ButtonColor = TMS.GUI.Control.buttonColor.Minus
        Me.CButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton3.Location = New System.Drawing.Point(12, 580)
        Me.CButton3.Name = "CButton3"
        Me.CButton3.Size = New System.Drawing.Size(75, 23)
        Me.CButton3.TabIndex = 5
        Me.CButton3.Text = "全选"
        '
        'CButton5
        '
        Me.CButton5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CButton5.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CButton5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton5.Appearance.Options.UseBackColor = True
        Me.CButton5.Appearance.Options.UseBorderColor = True
        Me.CButton5.Appearance.Options.UseForeColor = True
        Me.CButton5.ButtonColor = TMS.GUI.Control.buttonColor.Minus
        Me.CButton5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton5.Location = New System.Drawing.Point(93, 580)
        Me.CButton5.Name = "CButton5"
        Me.CButton5.Size = New System.Drawing.Size(75, 23)
        Me.CButton5.TabIndex = 7
        Me.CButton5.Text = "全不选"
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
        Me.CSaveButton1.ButtonColor = TMS.GUI.Control.buttonColor.Save
        Me.CSaveButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CSaveButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSaveButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.CSaveButton1.Location = New System.Drawing.Point(835, 612)
        Me.CSaveButton1.Name = "CSaveButton1"
        Me.CSaveButton1.Size = New System.Drawing.Size(80, 30)
        Me.CSaveButton1.TabIndex = 8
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
        Me.CCloseButton1.ButtonColor = TMS.GUI.Control.buttonColor.Close
        Me.CCloseButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CCloseButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCloseButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.CCloseButton1.Location = New System.Drawing.Point(921, 612)
        Me.CCloseButton1.Name = "CCloseButton1"
        Me.CCloseButton1.Size = New System.Drawing.Size(80, 30)
        Me.CCloseButton1.TabIndex = 9
        Me.CCloseButton1.Text = "关闭(&C)"
        '
        'btnDel
        '
        Me.btnDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnDel.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnDel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDel.Appearance.Options.UseBackColor = True
        Me.btnDel.Appearance.Options.UseBorderColor = True
        Me.btnDel.Appearance.Options.UseForeColor = True
        Me.btnDel.ButtonColor = TMS.GUI.Control.buttonColor.Delete
        Me.btnDel.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnDel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDel.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnDel.Location = New System.Drawing.Point(191, 580)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(81, 31)
        Me.btnDel.TabIndex = 11
        Me.btnDel.Text = "删除(&D)"
        '
        'btnApply
        '
        Me.btnApply.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnApply.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.btnApply.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.btnApply.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnApply.Appearance.Options.UseBackColor = True
        Me.btnApply.Appearance.Options.UseBorderColor = True
        Me.btnApply.Appearance.Options.UseForeColor = True
        Me.btnApply.ButtonColor = TMS.GUI.Control.buttonColor.Add
        Me.btnApply.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnApply.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnApply.Location = New System.Drawing.Point(347, 580)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(75, 31)
        Me.btnApply.TabIndex = 12
        Me.btnApply.Text = "提交审批"
        '
        'btnUnApply
        '
        Me.btnUnApply.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUnApply.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnUnApply.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.btnUnApply.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUnApply.Appearance.Options.UseBackColor = True
        Me.btnUnApply.Appearance.Options.UseBorderColor = True
        Me.btnUnApply.Appearance.Options.UseForeColor = True
        Me.btnUnApply.ButtonColor = TMS.GUI.Control.buttonColor.Minus
        Me.btnUnApply.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnUnApply.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUnApply.Location = New System.Drawing.Point(347, 617)
        Me.btnUnApply.Name = "btnUnApply"
        Me.btnUnApply.Size = New System.Drawing.Size(75, 25)
        Me.btnUnApply.TabIndex = 13
        Me.btnUnApply.Text = "撤回申请"
        '
        'btnPay
        '
        Me.btnPay.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPay.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnPay.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.btnPay.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnPay.Appearance.Options.UseBackColor = True
        Me.btnPay.Appearance.Options.UseBorderColor = True
        Me.btnPay.Appearance.Options.UseForeColor = True
        Me.btnPay.ButtonColor = TMS.GUI.Control.buttonColor.Close
        Me.btnPay.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnPay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPay.Location = New System.Drawing.Point(521, 580)
        Me.btnPay.Name = "btnPay"
        Me.btnPay.Size = New System.Drawing.Size(75, 31)
        Me.btnPay.TabIndex = 15
        Me.btnPay.Text = "付款"
        '
        'btnUnpay
        '
        Me.btnUnpay.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUnpay.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnUnpay.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.btnUnpay.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUnpay.Appearance.Options.UseBackColor = True
        Me.btnUnpay.Appearance.Options.UseBorderColor = True
        Me.btnUnpay.Appearance.Options.UseForeColor = True
        Me.btnUnpay.ButtonColor = TMS.GUI.Control.buttonColor.Minus
        Me.btnUnpay.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnUnpay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUnpay.Location = New System.Drawing.Point(521, 617)
        Me.btnUnpay.Name = "btnUnpay"
        Me.btnUnpay.Size = New System.Drawing.Size(75, 25)
        Me.btnUnpay.TabIndex = 16
        Me.btnUnpay.Text = "取消付款"
        '
        'btnUnApprove
        '
        Me.btnUnApprove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUnApprove.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnUnApprove.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.btnUnApprove.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUnApprove.Appearance.Options.UseBackColor = True
        Me.btnUnApprove.Appearance.Options.UseBorderColor = True
        Me.btnUnApprove.Appearance.Options.UseForeColor = True
        Me.btnUnApprove.ButtonColor = TMS.GUI.Control.buttonColor.Minus
        Me.btnUnApprove.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnUnApprove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUnApprove.Location = New System.Drawing.Point(434, 617)
        Me.btnUnApprove.Name = "btnUnApprove"
        Me.btnUnApprove.Size = New System.Drawing.Size(75, 25)
        Me.btnUnApprove.TabIndex = 17
        Me.btnUnApprove.Text = "审批退回"
        '
        'btnApprove
        '
        Me.btnApprove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnApprove.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnApprove.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnApprove.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnApprove.Appearance.Options.UseBackColor = True
        Me.btnApprove.Appearance.Options.UseBorderColor = True
        Me.btnApprove.Appearance.Options.UseForeColor = True
        Me.btnApprove.ButtonColor = TMS.GUI.Control.buttonColor.Save
        Me.btnApprove.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnApprove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnApprove.Location = New System.Drawing.Point(434, 580)
        Me.btnApprove.Name = "btnApprove"
        Me.btnApprove.Size = New System.Drawing.Size(75, 31)
        Me.btnApprove.TabIndex = 17
        Me.btnApprove.Text = "审批通过"
        '
        'lkRefreshAmountOri
        '
        Me.lkRefreshAmountOri.AutoSize = True
        Me.lkRefreshAmountOri.Location = New System.Drawing.Point(527, 113)
        Me.lkRefreshAmountOri.Name = "lkRefreshAmountOri"
        Me.lkRefreshAmountOri.Size = New System.Drawing.Size(56, 17)
        Me.lkRefreshAmountOri.TabIndex = 18
        Me.lkRefreshAmountOri.TabStop = True
        Me.lkRefreshAmountOri.Text = "刷新金额"
        '
        'CPrintButton1
        '
        Me.CPrintButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CPrintButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CPrintButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CPrintButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CPrintButton1.Appearance.Options.UseBackColor = True
        Me.CPrintButton1.Appearance.Options.UseBorderColor = True
        Me.CPrintButton1.Appearance.Options.UseForeColor = True
        Me.CPrintButton1.ButtonColor = TMS.GUI.Control.buttonColor.Minus
        Me.CPrintButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CPrintButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CPrintButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.CPrintButton1.Location = New System.Drawing.Point(749, 611)
        Me.CPrintButton1.Name = "CPrintButton1"
        Me.CPrintButton1.Size = New System.Drawing.Size(80, 30)
        Me.CPrintButton1.TabIndex = 22
        Me.CPrintButton1.Text = "打印(&P)"
        '
        'AlertControl1
        '
        Me.AlertControl1.AutoFormDelay = 3000
        Me.AlertControl1.FormDisplaySpeed = DevExpress.XtraBars.Alerter.AlertFormDisplaySpeed.Fast
        Me.AlertControl1.FormShowingEffect = DevExpress.XtraBars.Alerter.AlertFormShowingEffect.MoveVertical
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(760, 166)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 17)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "银行卡号"
        '
        'CTextEdit7
        '
        Me.CTextEdit7.EnterMoveNextControl = True
        Me.CTextEdit7.Location = New System.Drawing.Point(856, 163)
        Me.CTextEdit7.Name = "CTextEdit7"
        Me.CTextEdit7.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit7.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit7.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit7.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit7.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit7.Properties.ReadOnly = True
        Me.CTextEdit7.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit7.TabIndex = 1
        Me.CTextEdit7.Tag = "IFM_EXPENSE.BANK_NO"
        '
        'frmMyExpense
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.ClientSize = New System.Drawing.Size(1014, 659)
        Me.Controls.Add(Me.CPrintButton1)
        Me.Controls.Add(Me.lkRefreshAmountOri)
        Me.Controls.Add(Me.btnApprove)
        Me.Controls.Add(Me.btnUnApprove)
        Me.Controls.Add(Me.btnUnpay)
        Me.Controls.Add(Me.btnPay)
        Me.Controls.Add(Me.btnUnApply)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.btnDel)
        Me.Controls.Add(Me.CCloseButton1)
        Me.Controls.Add(Me.CSaveButton1)
        Me.Controls.Add(Me.CButton5)
        Me.Controls.Add(Me.CButton3)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.grdData)
        Me.Controls.Add(Me.CTextEdit2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CTextEdit7)
        Me.Controls.Add(Me.CTextEdit13)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.CTextEdit12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.CTextEdit9)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.CTextEdit6)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.edtCHANGE_REMARK)
        Me.Controls.Add(Me.CTextEdit11)
        Me.Controls.Add(Me.edtCHANGE_AMOUNT)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.CTextEdit4)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.CTextEdit5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CTextEdit3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.edtEXP_REMARK)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.edtEXP_FOR)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.CTextEdit10)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.CTextEdit8)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.CTextEdit1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmMyExpense"
        Me.Text = "付款/报销单"
        CType(Me.CTextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCHANGE_AMOUNT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtEXP_FOR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtEXP_REMARK.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCHANGE_REMARK.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit1 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit2 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit3 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit4 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit5 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit6 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents edtCHANGE_AMOUNT As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit8 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit9 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit10 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit11 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit12 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit13 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents edtEXP_FOR As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents edtEXP_REMARK As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents edtCHANGE_REMARK As TMS.GUI.Control.CTextEdit
    Friend WithEvents grdData As TMS.GUI.Control.CGridControl
    Friend WithEvents grvData As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnAdd As TMS.GUI.Control.CButton
    Friend WithEvents btnRemove As TMS.GUI.Control.CButton
    Friend WithEvents CButton3 As TMS.GUI.Control.CButton
    Friend WithEvents CButton5 As TMS.GUI.Control.CButton
    Friend WithEvents CSaveButton1 As TMS.GUI.Control.CSaveButton
    Friend WithEvents CCloseButton1 As TMS.GUI.Control.CCloseButton
    Friend WithEvents btnDel As TMS.GUI.Control.CDeleteButton
    Friend WithEvents btnApply As TMS.GUI.Control.CButton
    Friend WithEvents btnUnApply As TMS.GUI.Control.CButton
    Friend WithEvents btnPay As TMS.GUI.Control.CButton
    Friend WithEvents btnUnpay As TMS.GUI.Control.CButton
    Friend WithEvents btnUnApprove As TMS.GUI.Control.CButton
    Friend WithEvents btnApprove As TMS.GUI.Control.CButton
    Friend WithEvents lkRefreshAmountOri As System.Windows.Forms.LinkLabel
    Friend WithEvents CPrintButton1 As TMS.GUI.Control.CPrintButton
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit7 As TMS.GUI.Control.CTextEdit
End Class
