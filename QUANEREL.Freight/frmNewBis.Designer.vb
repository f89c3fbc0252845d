Partial Class frmNewBis
    Inherits TMS.GUI.Control.CBaseForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.CSaveButton1 = New TMS.GUI.Control.CSaveButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.edtCusTel = New TMS.GUI.Control.CTextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CTextEdit5 = New TMS.GUI.Control.CTextEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CTextEdit8 = New TMS.GUI.Control.CTextEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CTextEdit10 = New TMS.GUI.Control.CTextEdit()
        Me.CTextEdit11 = New TMS.GUI.Control.CTextEdit()
        Me.CTextEdit12 = New TMS.GUI.Control.CTextEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CTextEdit13 = New TMS.GUI.Control.CTextEdit()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CTextEdit14 = New TMS.GUI.Control.CTextEdit()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.CTextEdit15 = New TMS.GUI.Control.CTextEdit()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CTextEdit16 = New TMS.GUI.Control.CTextEdit()
        Me.CTextEdit18 = New TMS.GUI.Control.CTextEdit()
        Me.CTextEdit19 = New TMS.GUI.Control.CTextEdit()
        Me.CTextEdit20 = New TMS.GUI.Control.CTextEdit()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CTextEdit21 = New TMS.GUI.Control.CTextEdit()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CTextEdit22 = New TMS.GUI.Control.CTextEdit()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CTextEdit23 = New TMS.GUI.Control.CTextEdit()
        Me.CTextEdit24 = New TMS.GUI.Control.CTextEdit()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CTextEdit25 = New TMS.GUI.Control.CTextEdit()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.CTextEdit29 = New TMS.GUI.Control.CTextEdit()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.CTextEdit32 = New TMS.GUI.Control.CTextEdit()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.CTextEdit38 = New TMS.GUI.Control.CTextEdit()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.CComboBoxEdit2 = New TMS.GUI.Control.CComboBoxEdit()
        Me.CComboBoxEdit1 = New TMS.GUI.Control.CComboBoxEdit()
        Me.edtCarModel = New TMS.GUI.Control.CComboBoxEdit()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.CComboBoxEdit4 = New TMS.GUI.Control.CComboBoxEdit()
        Me.CComboBoxEdit3 = New TMS.GUI.Control.CComboBoxEdit()
        Me.edtBrand = New TMS.GUI.Control.CComboBoxEdit()
        Me.CButtonEdit2 = New TMS.GUI.Control.CButtonEdit()
        Me.CButtonEdit1 = New TMS.GUI.Control.CButtonEdit()
        Me.CDateEdit3 = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.CDateEdit2 = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.CTextEdit1 = New TMS.GUI.Control.CTextEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.CButton2 = New TMS.GUI.Control.CButton()
        Me.grdVin = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CCloseButton1 = New TMS.GUI.Control.CCloseButton()
        Me.CButton1 = New TMS.GUI.Control.CButton()
        Me.CDateEdit1 = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.edtCustomer = New TMS.GUI.Control.CButtonEdit()
        Me.edtCusMan = New TMS.GUI.Control.CButtonEdit()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.CTextEdit3 = New TMS.GUI.Control.CTextEdit()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblRes = New System.Windows.Forms.Label()
        CType(Me.edtCusTel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit19.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit21.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit23.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit24.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit25.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit29.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit32.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit38.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.CComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCarModel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CComboBoxEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CComboBoxEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtBrand.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CButtonEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CButtonEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit3.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.grdVin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCustomer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCusMan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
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
        Me.CSaveButton1.ButtonColor = TMS.GUI.Control.buttonColor.blue
        Me.CSaveButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CSaveButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSaveButton1.Location = New System.Drawing.Point(766, 671)
        Me.CSaveButton1.Name = "CSaveButton1"
        Me.CSaveButton1.Size = New System.Drawing.Size(80, 30)
        Me.CSaveButton1.TabIndex = 4
        Me.CSaveButton1.Text = "保存(&S)"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(41, 86)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "客户名称"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(338, 86)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "客户联系人"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtCusTel
        '
        Me.edtCusTel.EnterMoveNextControl = True
        Me.edtCusTel.Location = New System.Drawing.Point(743, 86)
        Me.edtCusTel.Name = "edtCusTel"
        Me.edtCusTel.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtCusTel.Properties.Appearance.Options.UseForeColor = True
        Me.edtCusTel.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtCusTel.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtCusTel.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtCusTel.Size = New System.Drawing.Size(150, 23)
        Me.edtCusTel.TabIndex = 5
        Me.edtCusTel.Tag = "D_VIN.CUSTOMER_TEL"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(642, 86)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 23)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "联系方式"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit5
        '
        Me.CTextEdit5.EnterMoveNextControl = True
        Me.CTextEdit5.Location = New System.Drawing.Point(127, 12)
        Me.CTextEdit5.Name = "CTextEdit5"
        Me.CTextEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit5.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit5.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit5.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit5.Size = New System.Drawing.Size(150, 23)
        Me.CTextEdit5.TabIndex = 5
        Me.CTextEdit5.Tag = "D_VIN.VIN"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(41, 115)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 23)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "下单日期"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.Location = New System.Drawing.Point(26, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 23)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "车架号"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(324, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 23)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "品牌"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit8
        '
        Me.CTextEdit8.EnterMoveNextControl = True
        Me.CTextEdit8.Location = New System.Drawing.Point(728, 327)
        Me.CTextEdit8.Name = "CTextEdit8"
        Me.CTextEdit8.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit8.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit8.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit8.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit8.Size = New System.Drawing.Size(150, 23)
        Me.CTextEdit8.TabIndex = 5
        Me.CTextEdit8.Tag = "D_VIN.TRUCK_REQ"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(626, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 23)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "车型"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(626, 327)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 23)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "拖车要求"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.Location = New System.Drawing.Point(26, 59)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 23)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "装车地"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit10
        '
        Me.CTextEdit10.EnterMoveNextControl = True
        Me.CTextEdit10.Location = New System.Drawing.Point(127, 88)
        Me.CTextEdit10.Name = "CTextEdit10"
        Me.CTextEdit10.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit10.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit10.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit10.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit10.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit10.Size = New System.Drawing.Size(150, 23)
        Me.CTextEdit10.TabIndex = 5
        Me.CTextEdit10.Tag = "D_VIN.POL_SHEN"
        '
        'CTextEdit11
        '
        Me.CTextEdit11.EnterMoveNextControl = True
        Me.CTextEdit11.Location = New System.Drawing.Point(283, 88)
        Me.CTextEdit11.Name = "CTextEdit11"
        Me.CTextEdit11.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit11.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit11.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit11.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit11.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit11.Size = New System.Drawing.Size(136, 23)
        Me.CTextEdit11.TabIndex = 5
        Me.CTextEdit11.Tag = "D_VIN.POL_CITY"
        '
        'CTextEdit12
        '
        Me.CTextEdit12.EnterMoveNextControl = True
        Me.CTextEdit12.Location = New System.Drawing.Point(425, 88)
        Me.CTextEdit12.Name = "CTextEdit12"
        Me.CTextEdit12.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit12.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit12.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit12.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit12.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit12.Size = New System.Drawing.Size(150, 23)
        Me.CTextEdit12.TabIndex = 5
        Me.CTextEdit12.Tag = "D_VIN.POL_QU"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(26, 88)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 23)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "省/市/区"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit13
        '
        Me.CTextEdit13.EnterMoveNextControl = True
        Me.CTextEdit13.Location = New System.Drawing.Point(439, 115)
        Me.CTextEdit13.Name = "CTextEdit13"
        Me.CTextEdit13.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit13.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit13.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit13.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit13.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit13.Properties.ReadOnly = True
        Me.CTextEdit13.Size = New System.Drawing.Size(150, 23)
        Me.CTextEdit13.TabIndex = 5
        Me.CTextEdit13.Tag = "D_VIN.CREATE_BY"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(338, 115)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 23)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "业务员"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit14
        '
        Me.CTextEdit14.EnterMoveNextControl = True
        Me.CTextEdit14.Location = New System.Drawing.Point(743, 115)
        Me.CTextEdit14.Name = "CTextEdit14"
        Me.CTextEdit14.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit14.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit14.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit14.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit14.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit14.Properties.ReadOnly = True
        Me.CTextEdit14.Size = New System.Drawing.Size(150, 23)
        Me.CTextEdit14.TabIndex = 5
        Me.CTextEdit14.Tag = "D_VIN.CREATE_DATE"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(642, 115)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 23)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "创建日期"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.LineColor = System.Drawing.Color.Black
        Me.LabelControl1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.LabelControl1.LineVisible = True
        Me.LabelControl1.Location = New System.Drawing.Point(25, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(909, 30)
        Me.LabelControl1.TabIndex = 7
        Me.LabelControl1.Text = "基本信息"
        '
        'CTextEdit15
        '
        Me.CTextEdit15.EnterMoveNextControl = True
        Me.CTextEdit15.Location = New System.Drawing.Point(127, 117)
        Me.CTextEdit15.Name = "CTextEdit15"
        Me.CTextEdit15.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit15.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit15.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit15.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit15.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit15.Size = New System.Drawing.Size(448, 23)
        Me.CTextEdit15.TabIndex = 5
        Me.CTextEdit15.Tag = "D_VIN.POL_ADDRESS"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(26, 117)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 23)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "详细地址"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit16
        '
        Me.CTextEdit16.EnterMoveNextControl = True
        Me.CTextEdit16.Location = New System.Drawing.Point(127, 181)
        Me.CTextEdit16.Name = "CTextEdit16"
        Me.CTextEdit16.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit16.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit16.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit16.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit16.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit16.Size = New System.Drawing.Size(150, 23)
        Me.CTextEdit16.TabIndex = 5
        Me.CTextEdit16.Tag = "D_VIN.DEL_SHEN"
        '
        'CTextEdit18
        '
        Me.CTextEdit18.EnterMoveNextControl = True
        Me.CTextEdit18.Location = New System.Drawing.Point(283, 181)
        Me.CTextEdit18.Name = "CTextEdit18"
        Me.CTextEdit18.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit18.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit18.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit18.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit18.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit18.Size = New System.Drawing.Size(136, 23)
        Me.CTextEdit18.TabIndex = 5
        Me.CTextEdit18.Tag = "D_VIN.DEL_CITY"
        '
        'CTextEdit19
        '
        Me.CTextEdit19.EnterMoveNextControl = True
        Me.CTextEdit19.Location = New System.Drawing.Point(425, 181)
        Me.CTextEdit19.Name = "CTextEdit19"
        Me.CTextEdit19.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit19.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit19.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit19.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit19.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit19.Size = New System.Drawing.Size(150, 23)
        Me.CTextEdit19.TabIndex = 5
        Me.CTextEdit19.Tag = "D_VIN.DEL_QU"
        '
        'CTextEdit20
        '
        Me.CTextEdit20.EnterMoveNextControl = True
        Me.CTextEdit20.Location = New System.Drawing.Point(127, 210)
        Me.CTextEdit20.Name = "CTextEdit20"
        Me.CTextEdit20.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit20.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit20.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit20.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit20.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit20.Size = New System.Drawing.Size(448, 23)
        Me.CTextEdit20.TabIndex = 5
        Me.CTextEdit20.Tag = "D_VIN.DEL_ADDRESS"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(26, 181)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 23)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "省/市/区"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label12.Location = New System.Drawing.Point(26, 152)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 23)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "目的地"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(26, 210)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 23)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "详细地址"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit21
        '
        Me.CTextEdit21.EnterMoveNextControl = True
        Me.CTextEdit21.Location = New System.Drawing.Point(728, 59)
        Me.CTextEdit21.Name = "CTextEdit21"
        Me.CTextEdit21.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit21.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit21.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit21.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit21.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit21.Size = New System.Drawing.Size(150, 23)
        Me.CTextEdit21.TabIndex = 5
        Me.CTextEdit21.Tag = "D_VIN.POL_MAN"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(626, 59)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 23)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "联系人"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit22
        '
        Me.CTextEdit22.EnterMoveNextControl = True
        Me.CTextEdit22.Location = New System.Drawing.Point(728, 88)
        Me.CTextEdit22.Name = "CTextEdit22"
        Me.CTextEdit22.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit22.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit22.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit22.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit22.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit22.Size = New System.Drawing.Size(150, 23)
        Me.CTextEdit22.TabIndex = 5
        Me.CTextEdit22.Tag = "D_VIN.POL_TEL"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(626, 88)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 23)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "联系方式"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit23
        '
        Me.CTextEdit23.EnterMoveNextControl = True
        Me.CTextEdit23.Location = New System.Drawing.Point(728, 152)
        Me.CTextEdit23.Name = "CTextEdit23"
        Me.CTextEdit23.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit23.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit23.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit23.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit23.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit23.Size = New System.Drawing.Size(150, 23)
        Me.CTextEdit23.TabIndex = 5
        Me.CTextEdit23.Tag = "D_VIN.DEL_MAN"
        '
        'CTextEdit24
        '
        Me.CTextEdit24.EnterMoveNextControl = True
        Me.CTextEdit24.Location = New System.Drawing.Point(728, 181)
        Me.CTextEdit24.Name = "CTextEdit24"
        Me.CTextEdit24.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit24.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit24.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit24.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit24.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit24.Size = New System.Drawing.Size(150, 23)
        Me.CTextEdit24.TabIndex = 5
        Me.CTextEdit24.Tag = "D_VIN.DEL_TEL"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(626, 152)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 23)
        Me.Label19.TabIndex = 6
        Me.Label19.Text = "联系人"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(626, 181)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 23)
        Me.Label20.TabIndex = 6
        Me.Label20.Text = "联系方式"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit25
        '
        Me.CTextEdit25.EnterMoveNextControl = True
        Me.CTextEdit25.Location = New System.Drawing.Point(142, 57)
        Me.CTextEdit25.Name = "CTextEdit25"
        Me.CTextEdit25.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit25.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit25.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit25.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit25.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit25.Properties.ReadOnly = True
        Me.CTextEdit25.Size = New System.Drawing.Size(150, 23)
        Me.CTextEdit25.TabIndex = 5
        Me.CTextEdit25.Tag = "D_VIN.ORDER_NO"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(41, 57)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 23)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "订单编号"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(324, 256)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 23)
        Me.Label23.TabIndex = 6
        Me.Label23.Text = "要求提车日期"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(626, 256)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(100, 23)
        Me.Label24.TabIndex = 6
        Me.Label24.Text = "要求送达日期"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit29
        '
        Me.CTextEdit29.EnterMoveNextControl = True
        Me.CTextEdit29.Location = New System.Drawing.Point(127, 256)
        Me.CTextEdit29.Name = "CTextEdit29"
        Me.CTextEdit29.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit29.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit29.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit29.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit29.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit29.Size = New System.Drawing.Size(106, 23)
        Me.CTextEdit29.TabIndex = 5
        Me.CTextEdit29.Tag = "D_VIN.METERS_YUGU"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(26, 256)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 23)
        Me.Label25.TabIndex = 6
        Me.Label25.Text = "预估里程"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(26, 285)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(100, 23)
        Me.Label26.TabIndex = 6
        Me.Label26.Text = "回单类型"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(324, 285)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(100, 23)
        Me.Label27.TabIndex = 6
        Me.Label27.Text = "开票类型"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit32
        '
        Me.CTextEdit32.EnterMoveNextControl = True
        Me.CTextEdit32.Location = New System.Drawing.Point(220, 329)
        Me.CTextEdit32.Name = "CTextEdit32"
        Me.CTextEdit32.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit32.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit32.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit32.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit32.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit32.Size = New System.Drawing.Size(106, 23)
        Me.CTextEdit32.TabIndex = 5
        Me.CTextEdit32.Tag = "D_VIN.AMOUNT"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label28.Location = New System.Drawing.Point(27, 328)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(100, 23)
        Me.Label28.TabIndex = 6
        Me.Label28.Text = "运费"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit38
        '
        Me.CTextEdit38.EnterMoveNextControl = True
        Me.CTextEdit38.Location = New System.Drawing.Point(127, 357)
        Me.CTextEdit38.Name = "CTextEdit38"
        Me.CTextEdit38.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit38.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit38.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit38.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit38.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit38.Size = New System.Drawing.Size(449, 23)
        Me.CTextEdit38.TabIndex = 5
        Me.CTextEdit38.Tag = "D_VIN.REMARK"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(28, 357)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(97, 23)
        Me.Label34.TabIndex = 6
        Me.Label34.Text = "备注"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 226)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(931, 439)
        Me.XtraTabControl1.TabIndex = 8
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.XtraTabControl1.TabPageWidth = 150
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.CComboBoxEdit2)
        Me.XtraTabPage1.Controls.Add(Me.CComboBoxEdit1)
        Me.XtraTabPage1.Controls.Add(Me.edtCarModel)
        Me.XtraTabPage1.Controls.Add(Me.Label39)
        Me.XtraTabPage1.Controls.Add(Me.Label29)
        Me.XtraTabPage1.Controls.Add(Me.Label35)
        Me.XtraTabPage1.Controls.Add(Me.CComboBoxEdit4)
        Me.XtraTabPage1.Controls.Add(Me.CComboBoxEdit3)
        Me.XtraTabPage1.Controls.Add(Me.edtBrand)
        Me.XtraTabPage1.Controls.Add(Me.CButtonEdit2)
        Me.XtraTabPage1.Controls.Add(Me.CButtonEdit1)
        Me.XtraTabPage1.Controls.Add(Me.CDateEdit3)
        Me.XtraTabPage1.Controls.Add(Me.CDateEdit2)
        Me.XtraTabPage1.Controls.Add(Me.Label5)
        Me.XtraTabPage1.Controls.Add(Me.CTextEdit5)
        Me.XtraTabPage1.Controls.Add(Me.Label34)
        Me.XtraTabPage1.Controls.Add(Me.CTextEdit10)
        Me.XtraTabPage1.Controls.Add(Me.Label38)
        Me.XtraTabPage1.Controls.Add(Me.Label16)
        Me.XtraTabPage1.Controls.Add(Me.Label22)
        Me.XtraTabPage1.Controls.Add(Me.Label12)
        Me.XtraTabPage1.Controls.Add(Me.Label24)
        Me.XtraTabPage1.Controls.Add(Me.Label15)
        Me.XtraTabPage1.Controls.Add(Me.Label28)
        Me.XtraTabPage1.Controls.Add(Me.Label27)
        Me.XtraTabPage1.Controls.Add(Me.CTextEdit21)
        Me.XtraTabPage1.Controls.Add(Me.CTextEdit22)
        Me.XtraTabPage1.Controls.Add(Me.Label9)
        Me.XtraTabPage1.Controls.Add(Me.CTextEdit11)
        Me.XtraTabPage1.Controls.Add(Me.CTextEdit12)
        Me.XtraTabPage1.Controls.Add(Me.CTextEdit15)
        Me.XtraTabPage1.Controls.Add(Me.CTextEdit38)
        Me.XtraTabPage1.Controls.Add(Me.Label26)
        Me.XtraTabPage1.Controls.Add(Me.Label7)
        Me.XtraTabPage1.Controls.Add(Me.CTextEdit1)
        Me.XtraTabPage1.Controls.Add(Me.Label25)
        Me.XtraTabPage1.Controls.Add(Me.Label10)
        Me.XtraTabPage1.Controls.Add(Me.Label23)
        Me.XtraTabPage1.Controls.Add(Me.Label6)
        Me.XtraTabPage1.Controls.Add(Me.CTextEdit32)
        Me.XtraTabPage1.Controls.Add(Me.Label20)
        Me.XtraTabPage1.Controls.Add(Me.Label17)
        Me.XtraTabPage1.Controls.Add(Me.Label19)
        Me.XtraTabPage1.Controls.Add(Me.Label18)
        Me.XtraTabPage1.Controls.Add(Me.CTextEdit23)
        Me.XtraTabPage1.Controls.Add(Me.Label8)
        Me.XtraTabPage1.Controls.Add(Me.CTextEdit24)
        Me.XtraTabPage1.Controls.Add(Me.Label11)
        Me.XtraTabPage1.Controls.Add(Me.CTextEdit29)
        Me.XtraTabPage1.Controls.Add(Me.CTextEdit16)
        Me.XtraTabPage1.Controls.Add(Me.CTextEdit8)
        Me.XtraTabPage1.Controls.Add(Me.CTextEdit18)
        Me.XtraTabPage1.Controls.Add(Me.CTextEdit20)
        Me.XtraTabPage1.Controls.Add(Me.CTextEdit19)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(923, 410)
        Me.XtraTabPage1.Text = "订单详情"
        '
        'CComboBoxEdit2
        '
        Me.CComboBoxEdit2.EnterMoveNextControl = True
        Me.CComboBoxEdit2.Location = New System.Drawing.Point(127, 328)
        Me.CComboBoxEdit2.Name = "CComboBoxEdit2"
        Me.CComboBoxEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CComboBoxEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.CComboBoxEdit2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CComboBoxEdit2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CComboBoxEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CComboBoxEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CComboBoxEdit2.Properties.Items.AddRange(New Object() {"含税", "不含税"})
        Me.CComboBoxEdit2.Size = New System.Drawing.Size(87, 23)
        Me.CComboBoxEdit2.TabIndex = 26
        Me.CComboBoxEdit2.Tag = "D_VIN.B_HS"
        Me.CComboBoxEdit2.TypeCode = Nothing
        '
        'CComboBoxEdit1
        '
        Me.CComboBoxEdit1.EnterMoveNextControl = True
        Me.CComboBoxEdit1.Location = New System.Drawing.Point(728, 285)
        Me.CComboBoxEdit1.Name = "CComboBoxEdit1"
        Me.CComboBoxEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CComboBoxEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CComboBoxEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CComboBoxEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CComboBoxEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CComboBoxEdit1.Size = New System.Drawing.Size(115, 23)
        Me.CComboBoxEdit1.TabIndex = 25
        Me.CComboBoxEdit1.Tag = "D_VIN.TAX_NUM"
        Me.CComboBoxEdit1.TypeCode = "20002"
        '
        'edtCarModel
        '
        Me.edtCarModel.EnterMoveNextControl = True
        Me.edtCarModel.Location = New System.Drawing.Point(728, 13)
        Me.edtCarModel.Name = "edtCarModel"
        Me.edtCarModel.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtCarModel.Properties.Appearance.Options.UseForeColor = True
        Me.edtCarModel.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtCarModel.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtCarModel.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtCarModel.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtCarModel.Size = New System.Drawing.Size(149, 23)
        Me.edtCarModel.TabIndex = 24
        Me.edtCarModel.Tag = "D_VIN.CAR_MODEL"
        Me.edtCarModel.TypeCode = Nothing
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(848, 285)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(31, 23)
        Me.Label39.TabIndex = 21
        Me.Label39.Text = "%"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label29.Location = New System.Drawing.Point(239, 256)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(50, 23)
        Me.Label29.TabIndex = 20
        Me.Label29.Text = "公里"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label35.Location = New System.Drawing.Point(337, 328)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(50, 23)
        Me.Label35.TabIndex = 17
        Me.Label35.Text = "元"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CComboBoxEdit4
        '
        Me.CComboBoxEdit4.EnterMoveNextControl = True
        Me.CComboBoxEdit4.Location = New System.Drawing.Point(127, 285)
        Me.CComboBoxEdit4.Name = "CComboBoxEdit4"
        Me.CComboBoxEdit4.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CComboBoxEdit4.Properties.Appearance.Options.UseForeColor = True
        Me.CComboBoxEdit4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CComboBoxEdit4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CComboBoxEdit4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CComboBoxEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CComboBoxEdit4.Properties.Items.AddRange(New Object() {"电子", "纸质", "收条", "无运单"})
        Me.CComboBoxEdit4.Size = New System.Drawing.Size(149, 23)
        Me.CComboBoxEdit4.TabIndex = 16
        Me.CComboBoxEdit4.Tag = "D_VIN.HUI_TYPE"
        Me.CComboBoxEdit4.TypeCode = Nothing
        '
        'CComboBoxEdit3
        '
        Me.CComboBoxEdit3.EnterMoveNextControl = True
        Me.CComboBoxEdit3.Location = New System.Drawing.Point(425, 285)
        Me.CComboBoxEdit3.Name = "CComboBoxEdit3"
        Me.CComboBoxEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CComboBoxEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.CComboBoxEdit3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CComboBoxEdit3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CComboBoxEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CComboBoxEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CComboBoxEdit3.Size = New System.Drawing.Size(149, 23)
        Me.CComboBoxEdit3.TabIndex = 15
        Me.CComboBoxEdit3.Tag = "D_VIN.TAX_TYPE"
        Me.CComboBoxEdit3.TypeCode = "20001"
        '
        'edtBrand
        '
        Me.edtBrand.EnterMoveNextControl = True
        Me.edtBrand.Location = New System.Drawing.Point(425, 13)
        Me.edtBrand.Name = "edtBrand"
        Me.edtBrand.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtBrand.Properties.Appearance.Options.UseForeColor = True
        Me.edtBrand.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtBrand.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtBrand.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtBrand.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtBrand.Size = New System.Drawing.Size(149, 23)
        Me.edtBrand.TabIndex = 14
        Me.edtBrand.Tag = "D_VIN.BRAND"
        Me.edtBrand.TypeCode = Nothing
        '
        'CButtonEdit2
        '
        Me.CButtonEdit2.EnterMoveNextControl = True
        Me.CButtonEdit2.Location = New System.Drawing.Point(127, 152)
        Me.CButtonEdit2.Name = "CButtonEdit2"
        Me.CButtonEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CButtonEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.CButtonEdit2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CButtonEdit2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CButtonEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CButtonEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CButtonEdit2.Size = New System.Drawing.Size(447, 23)
        Me.CButtonEdit2.TabIndex = 13
        Me.CButtonEdit2.Tag = "D_VIN.DEL"
        '
        'CButtonEdit1
        '
        Me.CButtonEdit1.EnterMoveNextControl = True
        Me.CButtonEdit1.Location = New System.Drawing.Point(127, 59)
        Me.CButtonEdit1.Name = "CButtonEdit1"
        Me.CButtonEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CButtonEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CButtonEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CButtonEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CButtonEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CButtonEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CButtonEdit1.Size = New System.Drawing.Size(448, 23)
        Me.CButtonEdit1.TabIndex = 13
        Me.CButtonEdit1.Tag = "D_VIN.POL"
        '
        'CDateEdit3
        '
        Me.CDateEdit3.EditValue = Nothing
        Me.CDateEdit3.EnterMoveNextControl = True
        Me.CDateEdit3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.CDateEdit3.Location = New System.Drawing.Point(728, 256)
        Me.CDateEdit3.Name = "CDateEdit3"
        Me.CDateEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CDateEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.CDateEdit3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CDateEdit3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CDateEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CDateEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CDateEdit3.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.CDateEdit3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.CDateEdit3.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.CDateEdit3.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.CDateEdit3.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.CDateEdit3.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CDateEdit3.Size = New System.Drawing.Size(150, 23)
        Me.CDateEdit3.TabIndex = 12
        Me.CDateEdit3.Tag = "D_VIN.REQ_SEND_DATE"
        '
        'CDateEdit2
        '
        Me.CDateEdit2.EditValue = Nothing
        Me.CDateEdit2.EnterMoveNextControl = True
        Me.CDateEdit2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.CDateEdit2.Location = New System.Drawing.Point(425, 256)
        Me.CDateEdit2.Name = "CDateEdit2"
        Me.CDateEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CDateEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.CDateEdit2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CDateEdit2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CDateEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CDateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CDateEdit2.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.CDateEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.CDateEdit2.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.CDateEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.CDateEdit2.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.CDateEdit2.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CDateEdit2.Size = New System.Drawing.Size(150, 23)
        Me.CDateEdit2.TabIndex = 12
        Me.CDateEdit2.Tag = "D_VIN.REQ_PICK_DATE"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(626, 285)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(100, 23)
        Me.Label38.TabIndex = 6
        Me.Label38.Text = "开票税率"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(626, 357)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 23)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "随车附件"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit1
        '
        Me.CTextEdit1.EnterMoveNextControl = True
        Me.CTextEdit1.Location = New System.Drawing.Point(728, 357)
        Me.CTextEdit1.Name = "CTextEdit1"
        Me.CTextEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit1.Size = New System.Drawing.Size(150, 23)
        Me.CTextEdit1.TabIndex = 5
        Me.CTextEdit1.Tag = "D_VIN.CAR_FUJ"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.CButton2)
        Me.XtraTabPage2.Controls.Add(Me.grdVin)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(923, 406)
        Me.XtraTabPage2.Text = "运输指令"
        '
        'CButton2
        '
        Me.CButton2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CButton2.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton2.Appearance.Options.UseBackColor = True
        Me.CButton2.Appearance.Options.UseBorderColor = True
        Me.CButton2.Appearance.Options.UseForeColor = True
        Me.CButton2.ButtonColor = TMS.GUI.Control.buttonColor.blue
        Me.CButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton2.Location = New System.Drawing.Point(30, 33)
        Me.CButton2.Name = "CButton2"
        Me.CButton2.Size = New System.Drawing.Size(75, 23)
        Me.CButton2.TabIndex = 1
        Me.CButton2.Text = "刷新"
        '
        'grdVin
        '
        Me.grdVin.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdVin.BizType = "业务下单运输指令"
        Me.grdVin.CanExport = True
        Me.grdVin.CanF1Copy = False
        Me.grdVin.CanPrint = False
        Me.grdVin.Location = New System.Drawing.Point(3, 72)
        Me.grdVin.MainView = Me.GridView1
        Me.grdVin.Name = "grdVin"
        Me.grdVin.QuickUpdateView = False
        Me.grdVin.ShowRowNumber = True
        Me.grdVin.Size = New System.Drawing.Size(917, 319)
        Me.grdVin.TabIndex = 0
        Me.grdVin.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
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
        Me.GridView1.GridControl = Me.grdVin
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.IndicatorWidth = 40
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 28
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "GridColumn1"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "GridColumn2"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "GridColumn3"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "GridColumn4"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "GridColumn5"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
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
        Me.CCloseButton1.ButtonColor = TMS.GUI.Control.buttonColor.black
        Me.CCloseButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CCloseButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCloseButton1.Location = New System.Drawing.Point(857, 671)
        Me.CCloseButton1.Name = "CCloseButton1"
        Me.CCloseButton1.Size = New System.Drawing.Size(80, 30)
        Me.CCloseButton1.TabIndex = 9
        Me.CCloseButton1.Text = "关闭(&C)"
        '
        'CButton1
        '
        Me.CButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton1.Appearance.Options.UseBackColor = True
        Me.CButton1.Appearance.Options.UseBorderColor = True
        Me.CButton1.Appearance.Options.UseForeColor = True
        Me.CButton1.ButtonColor = TMS.GUI.Control.buttonColor.green
        Me.CButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton1.Location = New System.Drawing.Point(25, 671)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(126, 30)
        Me.CButton1.TabIndex = 10
        Me.CButton1.Text = "创建运输指令"
        '
        'CDateEdit1
        '
        Me.CDateEdit1.EditValue = Nothing
        Me.CDateEdit1.EnterMoveNextControl = True
        Me.CDateEdit1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.CDateEdit1.Location = New System.Drawing.Point(141, 115)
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
        Me.CDateEdit1.Size = New System.Drawing.Size(150, 23)
        Me.CDateEdit1.TabIndex = 11
        Me.CDateEdit1.Tag = "D_VIN.ORDER_DATE"
        '
        'edtCustomer
        '
        Me.edtCustomer.EnterMoveNextControl = True
        Me.edtCustomer.Location = New System.Drawing.Point(142, 86)
        Me.edtCustomer.Name = "edtCustomer"
        Me.edtCustomer.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtCustomer.Properties.Appearance.Options.UseForeColor = True
        Me.edtCustomer.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtCustomer.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtCustomer.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtCustomer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtCustomer.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.edtCustomer.Size = New System.Drawing.Size(149, 23)
        Me.edtCustomer.TabIndex = 17
        Me.edtCustomer.Tag = "D_VIN.CUSTOMER"
        '
        'edtCusMan
        '
        Me.edtCusMan.EnterMoveNextControl = True
        Me.edtCusMan.Location = New System.Drawing.Point(439, 86)
        Me.edtCusMan.Name = "edtCusMan"
        Me.edtCusMan.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtCusMan.Properties.Appearance.Options.UseForeColor = True
        Me.edtCusMan.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtCusMan.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtCusMan.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtCusMan.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtCusMan.Size = New System.Drawing.Size(149, 23)
        Me.edtCusMan.TabIndex = 17
        Me.edtCusMan.Tag = "D_VIN.CUSTOMER_MAN"
        '
        'AlertControl1
        '
        Me.AlertControl1.AllowHotTrack = False
        Me.AlertControl1.AppearanceText.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.AlertControl1.AppearanceText.Options.UseFont = True
        Me.AlertControl1.AutoFormDelay = 1500
        Me.AlertControl1.FormDisplaySpeed = DevExpress.XtraBars.Alerter.AlertFormDisplaySpeed.Deafult
        Me.AlertControl1.FormLocation = DevExpress.XtraBars.Alerter.AlertFormLocation.TopRight
        Me.AlertControl1.FormMaxCount = 3
        Me.AlertControl1.FormShowingEffect = DevExpress.XtraBars.Alerter.AlertFormShowingEffect.SlideHorizontal
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.AlertControl1.ShowPinButton = False
        '
        'CTextEdit3
        '
        Me.CTextEdit3.EnterMoveNextControl = True
        Me.CTextEdit3.Location = New System.Drawing.Point(439, 57)
        Me.CTextEdit3.Name = "CTextEdit3"
        Me.CTextEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit3.Size = New System.Drawing.Size(150, 23)
        Me.CTextEdit3.TabIndex = 19
        Me.CTextEdit3.Tag = "D_VIN.WORK_NO"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(338, 57)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(100, 23)
        Me.Label40.TabIndex = 20
        Me.Label40.Text = "客户运单号"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.lblRes)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 144)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(28, 3, 3, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(923, 76)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "汇总信息"
        '
        'lblRes
        '
        Me.lblRes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRes.Location = New System.Drawing.Point(28, 19)
        Me.lblRes.Name = "lblRes"
        Me.lblRes.Size = New System.Drawing.Size(892, 54)
        Me.lblRes.TabIndex = 7
        Me.lblRes.Text = "订单编号"
        Me.lblRes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmNewBis
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(955, 712)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CTextEdit3)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.edtCusMan)
        Me.Controls.Add(Me.edtCustomer)
        Me.Controls.Add(Me.CDateEdit1)
        Me.Controls.Add(Me.CButton1)
        Me.Controls.Add(Me.CCloseButton1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.edtCusTel)
        Me.Controls.Add(Me.CTextEdit14)
        Me.Controls.Add(Me.CTextEdit13)
        Me.Controls.Add(Me.CTextEdit25)
        Me.Controls.Add(Me.CSaveButton1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.LookAndFeel.SkinName = "Lilian"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmNewBis"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "订单管理"
        CType(Me.edtCusTel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit19.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit20.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit21.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit22.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit23.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit24.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit25.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit29.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit32.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit38.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.CComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCarModel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CComboBoxEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CComboBoxEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtBrand.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CButtonEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CButtonEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDateEdit3.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDateEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.grdVin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCustomer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCusMan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
