Partial Class ucContractDetail
    Inherits TMS.GUI.Control.CUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.edtCustomer = New TMS.GUI.Control.CComboBoxEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.edtName = New TMS.GUI.Control.CTextEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.edtBeginF = New DevExpress.XtraEditors.DateEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.edtEndF = New DevExpress.XtraEditors.DateEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.edtno = New TMS.GUI.Control.CTextEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.CSaveButton1 = New TMS.GUI.Control.CSaveButton
        Me.CCloseButton1 = New TMS.GUI.Control.CCloseButton
        Me.edtCreateBy = New TMS.GUI.Control.CTextEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.edtCreateDate = New TMS.GUI.Control.CTextEdit
        Me.CApproveButton1 = New TMS.GUI.Control.CApproveButton
        Me.grdRule = New TMS.GUI.Control.CGridControl(Me.components)
        Me.gvRule = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.BandedGridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.edtImport = New TMS.GUI.Control.CButton
        Me.edtNew = New TMS.GUI.Control.CButton
        Me.edtMultiDelete = New TMS.GUI.Control.CButton
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.grdNew = New TMS.GUI.Control.CGridControl(Me.components)
        Me.gvNew = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.BandedGridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.BandedGridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.BandedGridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.BandedGridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.BandedGridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.col1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.BandedGridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.CButton1 = New TMS.GUI.Control.CButton
        Me.CButton2 = New TMS.GUI.Control.CButton
        Me.CButton3 = New TMS.GUI.Control.CButton
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.Label10 = New System.Windows.Forms.Label
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.edt6 = New TMS.GUI.Control.CButton
        Me.edt4 = New TMS.GUI.Control.CButton
        Me.edt5 = New TMS.GUI.Control.CButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.edt3 = New TMS.GUI.Control.CButton
        Me.edt1 = New TMS.GUI.Control.CButton
        Me.edt2 = New TMS.GUI.Control.CButton
        Me.grdRule2 = New TMS.GUI.Control.CGridControl(Me.components)
        Me.gvRule2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.repPipei = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.repProvince = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.repCity = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.repDistrict = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.edtStatus = New TMS.GUI.Control.CTextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.CButton9 = New TMS.GUI.Control.CButton
        Me.Label9 = New System.Windows.Forms.Label
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit
        Me.edtBrand = New TMS.GUI.Control.CMemoEdit
        Me.edtAuto = New TMS.GUI.Control.CCheckEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.CTextEdit1 = New TMS.GUI.Control.CTextEdit
        Me.Label15 = New System.Windows.Forms.Label
        Me.CTextEdit2 = New TMS.GUI.Control.CTextEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.CTextEdit3 = New TMS.GUI.Control.CTextEdit
        Me.Label17 = New System.Windows.Forms.Label
        Me.CTextEdit4 = New TMS.GUI.Control.CTextEdit
        Me.Label18 = New System.Windows.Forms.Label
        Me.edtDayLeft = New TMS.GUI.Control.CTextEdit
        Me.Label19 = New System.Windows.Forms.Label
        Me.CTextEdit6 = New TMS.GUI.Control.CTextEdit
        Me.Label20 = New System.Windows.Forms.Label
        Me.CTextEdit7 = New TMS.GUI.Control.CTextEdit
        Me.Label21 = New System.Windows.Forms.Label
        Me.CTextEdit8 = New TMS.GUI.Control.CTextEdit
        Me.Label22 = New System.Windows.Forms.Label
        Me.CTextEdit9 = New TMS.GUI.Control.CTextEdit
        Me.edtExchange = New TMS.GUI.Control.CButton
        Me.CGridControl1 = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemHyperLinkEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
        Me.edtUpload = New TMS.GUI.Control.CButton
        Me.edtDelete = New TMS.GUI.Control.CButton
        Me.CTextEdit5 = New TMS.GUI.Control.CTextEdit
        Me.Label23 = New System.Windows.Forms.Label
        Me.CTextEdit10 = New TMS.GUI.Control.CTextEdit
        Me.CCheckEdit1 = New TMS.GUI.Control.CCheckEdit
        Me.CCheckEdit2 = New TMS.GUI.Control.CCheckEdit
        Me.CTextEdit11 = New TMS.GUI.Control.CTextEdit
        Me.Label24 = New System.Windows.Forms.Label
        Me.CTextEdit12 = New TMS.GUI.Control.CTextEdit
        Me.Label25 = New System.Windows.Forms.Label
        Me.CTextEdit13 = New TMS.GUI.Control.CTextEdit
        Me.Label26 = New System.Windows.Forms.Label
        Me.CTextEdit14 = New TMS.GUI.Control.CTextEdit
        Me.Label27 = New System.Windows.Forms.Label
        Me.CTextEdit15 = New TMS.GUI.Control.CTextEdit
        Me.Label28 = New System.Windows.Forms.Label
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.pnl.SuspendLayout()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCustomer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtBeginF.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtBeginF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtEndF.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtEndF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCreateBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCreateDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdRule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvRule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.grdNew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvNew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.grdRule2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvRule2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repPipei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repProvince, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repDistrict, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtBrand.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtAuto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDayLeft.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CCheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnl
        '
        Me.pnl.Appearance.BackColor = System.Drawing.Color.White
        Me.pnl.Appearance.Options.UseBackColor = True
        Me.pnl.Controls.Add(Me.LinkLabel4)
        Me.pnl.Controls.Add(Me.CTextEdit15)
        Me.pnl.Controls.Add(Me.Label28)
        Me.pnl.Controls.Add(Me.CTextEdit13)
        Me.pnl.Controls.Add(Me.Label26)
        Me.pnl.Controls.Add(Me.CTextEdit14)
        Me.pnl.Controls.Add(Me.Label27)
        Me.pnl.Controls.Add(Me.CTextEdit12)
        Me.pnl.Controls.Add(Me.Label25)
        Me.pnl.Controls.Add(Me.CTextEdit11)
        Me.pnl.Controls.Add(Me.Label24)
        Me.pnl.Controls.Add(Me.CButton9)
        Me.pnl.Controls.Add(Me.CApproveButton1)
        Me.pnl.Controls.Add(Me.CCloseButton1)
        Me.pnl.Controls.Add(Me.CSaveButton1)
        Me.pnl.Controls.Add(Me.CCheckEdit2)
        Me.pnl.Controls.Add(Me.CCheckEdit1)
        Me.pnl.Controls.Add(Me.edtExchange)
        Me.pnl.Controls.Add(Me.CGridControl1)
        Me.pnl.Controls.Add(Me.edtUpload)
        Me.pnl.Controls.Add(Me.edtDelete)
        Me.pnl.Controls.Add(Me.Label2)
        Me.pnl.Controls.Add(Me.edtAuto)
        Me.pnl.Controls.Add(Me.edtBrand)
        Me.pnl.Controls.Add(Me.MemoEdit1)
        Me.pnl.Controls.Add(Me.Label9)
        Me.pnl.Controls.Add(Me.edtDayLeft)
        Me.pnl.Controls.Add(Me.Label18)
        Me.pnl.Controls.Add(Me.edtStatus)
        Me.pnl.Controls.Add(Me.Label5)
        Me.pnl.Controls.Add(Me.XtraTabControl1)
        Me.pnl.Controls.Add(Me.edtCreateDate)
        Me.pnl.Controls.Add(Me.edtCreateBy)
        Me.pnl.Controls.Add(Me.Label1)
        Me.pnl.Controls.Add(Me.Label13)
        Me.pnl.Controls.Add(Me.CTextEdit9)
        Me.pnl.Controls.Add(Me.Label22)
        Me.pnl.Controls.Add(Me.CTextEdit8)
        Me.pnl.Controls.Add(Me.Label21)
        Me.pnl.Controls.Add(Me.CTextEdit7)
        Me.pnl.Controls.Add(Me.Label20)
        Me.pnl.Controls.Add(Me.CTextEdit6)
        Me.pnl.Controls.Add(Me.Label19)
        Me.pnl.Controls.Add(Me.CTextEdit10)
        Me.pnl.Controls.Add(Me.Label23)
        Me.pnl.Controls.Add(Me.edtno)
        Me.pnl.Controls.Add(Me.Label12)
        Me.pnl.Controls.Add(Me.Label11)
        Me.pnl.Controls.Add(Me.Label7)
        Me.pnl.Controls.Add(Me.edtEndF)
        Me.pnl.Controls.Add(Me.Label3)
        Me.pnl.Controls.Add(Me.edtCustomer)
        Me.pnl.Controls.Add(Me.Label4)
        Me.pnl.Controls.Add(Me.CTextEdit5)
        Me.pnl.Controls.Add(Me.CTextEdit4)
        Me.pnl.Controls.Add(Me.Label17)
        Me.pnl.Controls.Add(Me.CTextEdit3)
        Me.pnl.Controls.Add(Me.Label16)
        Me.pnl.Controls.Add(Me.CTextEdit2)
        Me.pnl.Controls.Add(Me.Label15)
        Me.pnl.Controls.Add(Me.CTextEdit1)
        Me.pnl.Controls.Add(Me.Label14)
        Me.pnl.Controls.Add(Me.edtName)
        Me.pnl.Controls.Add(Me.Label8)
        Me.pnl.Controls.Add(Me.Label6)
        Me.pnl.Controls.Add(Me.edtBeginF)
        Me.pnl.Size = New System.Drawing.Size(1384, 795)
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.LookAndFeel.SkinName = "Lilian"
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(21, 154)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 21)
        Me.Label3.TabIndex = 152
        Me.Label3.Text = "合同开始日期"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtCustomer
        '
        Me.edtCustomer.EnterMoveNextControl = True
        Me.edtCustomer.Location = New System.Drawing.Point(137, 73)
        Me.edtCustomer.Name = "edtCustomer"
        Me.edtCustomer.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtCustomer.Properties.Appearance.Options.UseForeColor = True
        Me.edtCustomer.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtCustomer.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtCustomer.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtCustomer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtCustomer.Size = New System.Drawing.Size(120, 23)
        Me.edtCustomer.TabIndex = 2
        Me.edtCustomer.Tag = "S_CONTRACT.CUSTOMER"
        Me.edtCustomer.TypeCode = "TS_CUSTOMER"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(21, 73)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 21)
        Me.Label4.TabIndex = 151
        Me.Label4.Text = "客户"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtName
        '
        Me.edtName.EnterMoveNextControl = True
        Me.edtName.Location = New System.Drawing.Point(137, 235)
        Me.edtName.Name = "edtName"
        Me.edtName.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtName.Properties.Appearance.Options.UseForeColor = True
        Me.edtName.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtName.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtName.Size = New System.Drawing.Size(120, 23)
        Me.edtName.TabIndex = 8
        Me.edtName.Tag = "S_CONTRACT.CONTRACT_NAME"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(21, 235)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 21)
        Me.Label8.TabIndex = 150
        Me.Label8.Text = "合同名称"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(21, 426)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 21)
        Me.Label6.TabIndex = 148
        Me.Label6.Text = "商品车品牌"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtBeginF
        '
        Me.edtBeginF.EditValue = Nothing
        Me.edtBeginF.Location = New System.Drawing.Point(137, 154)
        Me.edtBeginF.Name = "edtBeginF"
        Me.edtBeginF.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edtBeginF.Properties.Appearance.Options.UseFont = True
        Me.edtBeginF.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtBeginF.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.edtBeginF.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtBeginF.Properties.EditFormat.FormatString = "yyyy-MM"
        Me.edtBeginF.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtBeginF.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.edtBeginF.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edtBeginF.Size = New System.Drawing.Size(120, 21)
        Me.edtBeginF.TabIndex = 5
        Me.edtBeginF.Tag = "S_CONTRACT.BEGIN_DATE"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(21, 181)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 21)
        Me.Label7.TabIndex = 156
        Me.Label7.Text = "合同结束日期"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtEndF
        '
        Me.edtEndF.EditValue = Nothing
        Me.edtEndF.Location = New System.Drawing.Point(137, 181)
        Me.edtEndF.Name = "edtEndF"
        Me.edtEndF.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edtEndF.Properties.Appearance.Options.UseFont = True
        Me.edtEndF.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtEndF.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.edtEndF.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtEndF.Properties.EditFormat.FormatString = "yyyy-MM"
        Me.edtEndF.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtEndF.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.edtEndF.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edtEndF.Size = New System.Drawing.Size(120, 21)
        Me.edtEndF.TabIndex = 6
        Me.edtEndF.Tag = "S_CONTRACT.END_DATE"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(277, 397)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 21)
        Me.Label11.TabIndex = 160
        Me.Label11.Text = "创建日期"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtno
        '
        Me.edtno.EnterMoveNextControl = True
        Me.edtno.Location = New System.Drawing.Point(137, 262)
        Me.edtno.Name = "edtno"
        Me.edtno.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtno.Properties.Appearance.Options.UseForeColor = True
        Me.edtno.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtno.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtno.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtno.Size = New System.Drawing.Size(120, 23)
        Me.edtno.TabIndex = 9
        Me.edtno.Tag = "S_CONTRACT.CONTRACT_NO"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(21, 262)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(110, 21)
        Me.Label12.TabIndex = 164
        Me.Label12.Text = "合同号"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(277, 316)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(110, 21)
        Me.Label13.TabIndex = 166
        Me.Label13.Text = "业务类型"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CSaveButton1
        '
        Me.CSaveButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CSaveButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.CSaveButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.CSaveButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSaveButton1.Appearance.Options.UseBackColor = True
        Me.CSaveButton1.Appearance.Options.UseBorderColor = True
        Me.CSaveButton1.Appearance.Options.UseForeColor = True
        Me.CSaveButton1.ButtonColor = TMS.GUI.Control.buttonColor.green
        Me.CSaveButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CSaveButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSaveButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.CSaveButton1.Location = New System.Drawing.Point(38, 735)
        Me.CSaveButton1.Name = "CSaveButton1"
        Me.CSaveButton1.Size = New System.Drawing.Size(80, 30)
        Me.CSaveButton1.TabIndex = 19
        Me.CSaveButton1.Text = "保存(&S)"
        '
        'CCloseButton1
        '
        Me.CCloseButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CCloseButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.CCloseButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.CCloseButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CCloseButton1.Appearance.Options.UseBackColor = True
        Me.CCloseButton1.Appearance.Options.UseBorderColor = True
        Me.CCloseButton1.Appearance.Options.UseForeColor = True
        Me.CCloseButton1.ButtonColor = TMS.GUI.Control.buttonColor.black
        Me.CCloseButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CCloseButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCloseButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.CCloseButton1.Location = New System.Drawing.Point(298, 735)
        Me.CCloseButton1.Name = "CCloseButton1"
        Me.CCloseButton1.Size = New System.Drawing.Size(80, 30)
        Me.CCloseButton1.TabIndex = 168
        Me.CCloseButton1.Text = "关闭(&C)"
        '
        'edtCreateBy
        '
        Me.edtCreateBy.EnterMoveNextControl = True
        Me.edtCreateBy.Location = New System.Drawing.Point(393, 370)
        Me.edtCreateBy.Name = "edtCreateBy"
        Me.edtCreateBy.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtCreateBy.Properties.Appearance.Options.UseForeColor = True
        Me.edtCreateBy.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtCreateBy.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtCreateBy.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtCreateBy.Properties.ReadOnly = True
        Me.edtCreateBy.Size = New System.Drawing.Size(120, 23)
        Me.edtCreateBy.TabIndex = 169
        Me.edtCreateBy.Tag = "S_CONTRACT.CREATE_BY"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(277, 370)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 21)
        Me.Label1.TabIndex = 170
        Me.Label1.Text = "创建人"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtCreateDate
        '
        Me.edtCreateDate.EnterMoveNextControl = True
        Me.edtCreateDate.Location = New System.Drawing.Point(393, 397)
        Me.edtCreateDate.Name = "edtCreateDate"
        Me.edtCreateDate.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtCreateDate.Properties.Appearance.Options.UseForeColor = True
        Me.edtCreateDate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtCreateDate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtCreateDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtCreateDate.Properties.ReadOnly = True
        Me.edtCreateDate.Size = New System.Drawing.Size(120, 23)
        Me.edtCreateDate.TabIndex = 171
        Me.edtCreateDate.Tag = "S_CONTRACT.CREATE_DATE"
        '
        'CApproveButton1
        '
        Me.CApproveButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CApproveButton1.Appearance.BackColor = System.Drawing.Color.White
        Me.CApproveButton1.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CApproveButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CApproveButton1.Appearance.Options.UseBackColor = True
        Me.CApproveButton1.Appearance.Options.UseBorderColor = True
        Me.CApproveButton1.Appearance.Options.UseForeColor = True
        Me.CApproveButton1.ButtonColor = TMS.GUI.Control.buttonColor.Purple
        Me.CApproveButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CApproveButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CApproveButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.CApproveButton1.Location = New System.Drawing.Point(124, 735)
        Me.CApproveButton1.Name = "CApproveButton1"
        Me.CApproveButton1.Size = New System.Drawing.Size(80, 30)
        Me.CApproveButton1.TabIndex = 173
        Me.CApproveButton1.Text = "审核"
        '
        'grdRule
        '
        Me.grdRule.BizType = ""
        Me.grdRule.CanExport = True
        Me.grdRule.CanF1Copy = False
        Me.grdRule.CanPrint = False
        Me.grdRule.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdRule.Location = New System.Drawing.Point(10, 70)
        Me.grdRule.MainView = Me.gvRule
        Me.grdRule.Name = "grdRule"
        Me.grdRule.QuickUpdateView = False
        Me.grdRule.RowStyleField = ""
        Me.grdRule.ShowOdd = True
        Me.grdRule.ShowRowNumber = True
        Me.grdRule.Size = New System.Drawing.Size(761, 623)
        Me.grdRule.TabIndex = 174
        Me.grdRule.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvRule})
        '
        'gvRule
        '
        Me.gvRule.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvRule.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvRule.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvRule.Appearance.FocusedRow.Options.UseFont = True
        Me.gvRule.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvRule.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.gvRule.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvRule.Appearance.OddRow.Options.UseBackColor = True
        Me.gvRule.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvRule.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.gvRule.Appearance.Row.Options.UseFont = True
        Me.gvRule.Appearance.Row.Options.UseForeColor = True
        Me.gvRule.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvRule.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvRule.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.gvRule.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn8, Me.GridColumn11, Me.GridColumn7, Me.GridColumn2, Me.GridColumn3, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.BandedGridColumn6})
        Me.gvRule.GridControl = Me.grdRule
        Me.gvRule.GroupRowHeight = 28
        Me.gvRule.IndicatorWidth = 40
        Me.gvRule.Name = "gvRule"
        Me.gvRule.OptionsPrint.AutoWidth = False
        Me.gvRule.OptionsSelection.MultiSelect = True
        Me.gvRule.OptionsView.ColumnAutoWidth = False
        Me.gvRule.OptionsView.EnableAppearanceOddRow = True
        Me.gvRule.OptionsView.ShowGroupPanel = False
        Me.gvRule.RowHeight = 28
        Me.gvRule.ViewCaption = "合同运价"
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "出发地"
        Me.GridColumn4.FieldName = "POL"
        Me.GridColumn4.MinWidth = 40
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        Me.GridColumn4.Width = 79
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "目的地"
        Me.GridColumn5.FieldName = "DEL"
        Me.GridColumn5.MinWidth = 40
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        Me.GridColumn5.Width = 79
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "品牌"
        Me.GridColumn6.FieldName = "BRAND"
        Me.GridColumn6.MinWidth = 40
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 2
        Me.GridColumn6.Width = 79
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "车型"
        Me.GridColumn8.FieldName = "CAR_MODEL"
        Me.GridColumn8.MinWidth = 40
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 3
        Me.GridColumn8.Width = 79
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.Caption = "参考里程"
        Me.GridColumn11.FieldName = "METERS"
        Me.GridColumn11.MinWidth = 40
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 4
        Me.GridColumn11.Width = 79
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "开票金额"
        Me.GridColumn7.FieldName = "AR_AMOUNT"
        Me.GridColumn7.MinWidth = 40
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 5
        Me.GridColumn7.Width = 79
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "含税价"
        Me.GridColumn2.FieldName = "PRICE_HS"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 6
        Me.GridColumn2.Width = 87
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "不含税价"
        Me.GridColumn3.FieldName = "PRICE_BHS"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 7
        Me.GridColumn3.Width = 78
        '
        'GridColumn23
        '
        Me.GridColumn23.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn23.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn23.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn23.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn23.Caption = "预估产值"
        Me.GridColumn23.FieldName = "ESTIMATE_VALUE"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 8
        Me.GridColumn23.Width = 90
        '
        'GridColumn24
        '
        Me.GridColumn24.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn24.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn24.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn24.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn24.Caption = "结算单价"
        Me.GridColumn24.FieldName = "METERS_RATE"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 9
        Me.GridColumn24.Width = 79
        '
        'GridColumn25
        '
        Me.GridColumn25.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn25.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn25.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn25.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn25.Caption = "结算里程"
        Me.GridColumn25.FieldName = "ACC_METERS"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 10
        Me.GridColumn25.Width = 79
        '
        'BandedGridColumn6
        '
        Me.BandedGridColumn6.Caption = "备注"
        Me.BandedGridColumn6.FieldName = "REMARK"
        Me.BandedGridColumn6.Name = "BandedGridColumn6"
        Me.BandedGridColumn6.Visible = True
        Me.BandedGridColumn6.VisibleIndex = 11
        Me.BandedGridColumn6.Width = 164
        '
        'edtImport
        '
        Me.edtImport.Appearance.BackColor = System.Drawing.Color.White
        Me.edtImport.Appearance.BorderColor = System.Drawing.Color.Black
        Me.edtImport.Appearance.ForeColor = System.Drawing.Color.Black
        Me.edtImport.Appearance.Options.UseBackColor = True
        Me.edtImport.Appearance.Options.UseBorderColor = True
        Me.edtImport.Appearance.Options.UseForeColor = True
        Me.edtImport.ButtonColor = TMS.GUI.Control.buttonColor.Purple
        Me.edtImport.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtImport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.edtImport.Location = New System.Drawing.Point(10, 34)
        Me.edtImport.Margin = New System.Windows.Forms.Padding(10)
        Me.edtImport.Name = "edtImport"
        Me.edtImport.Size = New System.Drawing.Size(67, 27)
        Me.edtImport.TabIndex = 175
        Me.edtImport.Tag = ""
        Me.edtImport.Text = "导入"
        '
        'edtNew
        '
        Me.edtNew.Appearance.BackColor = System.Drawing.Color.White
        Me.edtNew.Appearance.BorderColor = System.Drawing.Color.Black
        Me.edtNew.Appearance.ForeColor = System.Drawing.Color.Black
        Me.edtNew.Appearance.Options.UseBackColor = True
        Me.edtNew.Appearance.Options.UseBorderColor = True
        Me.edtNew.Appearance.Options.UseForeColor = True
        Me.edtNew.ButtonColor = TMS.GUI.Control.buttonColor.Purple
        Me.edtNew.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtNew.Cursor = System.Windows.Forms.Cursors.Hand
        Me.edtNew.Location = New System.Drawing.Point(88, 34)
        Me.edtNew.Margin = New System.Windows.Forms.Padding(10)
        Me.edtNew.Name = "edtNew"
        Me.edtNew.Size = New System.Drawing.Size(67, 27)
        Me.edtNew.TabIndex = 176
        Me.edtNew.Tag = ""
        Me.edtNew.Text = "新增行"
        '
        'edtMultiDelete
        '
        Me.edtMultiDelete.Appearance.BackColor = System.Drawing.Color.White
        Me.edtMultiDelete.Appearance.BorderColor = System.Drawing.Color.Black
        Me.edtMultiDelete.Appearance.ForeColor = System.Drawing.Color.Black
        Me.edtMultiDelete.Appearance.Options.UseBackColor = True
        Me.edtMultiDelete.Appearance.Options.UseBorderColor = True
        Me.edtMultiDelete.Appearance.Options.UseForeColor = True
        Me.edtMultiDelete.ButtonColor = TMS.GUI.Control.buttonColor.Purple
        Me.edtMultiDelete.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtMultiDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.edtMultiDelete.Location = New System.Drawing.Point(166, 34)
        Me.edtMultiDelete.Margin = New System.Windows.Forms.Padding(10)
        Me.edtMultiDelete.Name = "edtMultiDelete"
        Me.edtMultiDelete.Size = New System.Drawing.Size(94, 27)
        Me.edtMultiDelete.TabIndex = 177
        Me.edtMultiDelete.Tag = ""
        Me.edtMultiDelete.Text = "批量删除行"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(579, 19)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage3
        Me.XtraTabControl1.Size = New System.Drawing.Size(787, 730)
        Me.XtraTabControl1.TabIndex = 178
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage3, Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.grdNew)
        Me.XtraTabPage3.Controls.Add(Me.CButton1)
        Me.XtraTabPage3.Controls.Add(Me.CButton2)
        Me.XtraTabPage3.Controls.Add(Me.CButton3)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Padding = New System.Windows.Forms.Padding(10, 70, 10, 10)
        Me.XtraTabPage3.Size = New System.Drawing.Size(781, 703)
        Me.XtraTabPage3.Text = "新合同运价"
        '
        'grdNew
        '
        Me.grdNew.BizType = ""
        Me.grdNew.CanExport = True
        Me.grdNew.CanF1Copy = False
        Me.grdNew.CanPrint = False
        Me.grdNew.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdNew.Location = New System.Drawing.Point(10, 70)
        Me.grdNew.MainView = Me.gvNew
        Me.grdNew.Name = "grdNew"
        Me.grdNew.QuickUpdateView = False
        Me.grdNew.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox1})
        Me.grdNew.RowStyleField = ""
        Me.grdNew.ShowOdd = True
        Me.grdNew.ShowRowNumber = True
        Me.grdNew.Size = New System.Drawing.Size(761, 623)
        Me.grdNew.TabIndex = 178
        Me.grdNew.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvNew})
        '
        'gvNew
        '
        Me.gvNew.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvNew.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvNew.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvNew.Appearance.FocusedRow.Options.UseFont = True
        Me.gvNew.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvNew.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.gvNew.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvNew.Appearance.OddRow.Options.UseBackColor = True
        Me.gvNew.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvNew.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.gvNew.Appearance.Row.Options.UseFont = True
        Me.gvNew.Appearance.Row.Options.UseForeColor = True
        Me.gvNew.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvNew.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvNew.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.gvNew.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.BandedGridColumn7, Me.BandedGridColumn8, Me.BandedGridColumn9, Me.BandedGridColumn16, Me.BandedGridColumn17, Me.BandedGridColumn1, Me.col1, Me.col2, Me.col3, Me.col4, Me.col5, Me.BandedGridColumn18})
        Me.gvNew.GridControl = Me.grdNew
        Me.gvNew.GroupRowHeight = 28
        Me.gvNew.IndicatorWidth = 40
        Me.gvNew.Name = "gvNew"
        Me.gvNew.OptionsPrint.AutoWidth = False
        Me.gvNew.OptionsSelection.MultiSelect = True
        Me.gvNew.OptionsView.ColumnAutoWidth = False
        Me.gvNew.OptionsView.EnableAppearanceOddRow = True
        Me.gvNew.OptionsView.ShowGroupPanel = False
        Me.gvNew.RowHeight = 28
        Me.gvNew.ViewCaption = "合同运价"
        '
        'BandedGridColumn7
        '
        Me.BandedGridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn7.Caption = "出发地"
        Me.BandedGridColumn7.FieldName = "POL"
        Me.BandedGridColumn7.MinWidth = 40
        Me.BandedGridColumn7.Name = "BandedGridColumn7"
        Me.BandedGridColumn7.Visible = True
        Me.BandedGridColumn7.VisibleIndex = 0
        Me.BandedGridColumn7.Width = 79
        '
        'BandedGridColumn8
        '
        Me.BandedGridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn8.Caption = "目的地"
        Me.BandedGridColumn8.FieldName = "DEL"
        Me.BandedGridColumn8.MinWidth = 40
        Me.BandedGridColumn8.Name = "BandedGridColumn8"
        Me.BandedGridColumn8.Visible = True
        Me.BandedGridColumn8.VisibleIndex = 1
        Me.BandedGridColumn8.Width = 79
        '
        'BandedGridColumn9
        '
        Me.BandedGridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn9.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn9.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn9.Caption = "品牌"
        Me.BandedGridColumn9.FieldName = "BRAND"
        Me.BandedGridColumn9.MinWidth = 40
        Me.BandedGridColumn9.Name = "BandedGridColumn9"
        Me.BandedGridColumn9.Visible = True
        Me.BandedGridColumn9.VisibleIndex = 2
        Me.BandedGridColumn9.Width = 79
        '
        'BandedGridColumn16
        '
        Me.BandedGridColumn16.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn16.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn16.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn16.Caption = "结算单价"
        Me.BandedGridColumn16.FieldName = "METERS_RATE"
        Me.BandedGridColumn16.Name = "BandedGridColumn16"
        Me.BandedGridColumn16.Visible = True
        Me.BandedGridColumn16.VisibleIndex = 3
        Me.BandedGridColumn16.Width = 79
        '
        'BandedGridColumn17
        '
        Me.BandedGridColumn17.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn17.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn17.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn17.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn17.Caption = "里程"
        Me.BandedGridColumn17.FieldName = "ACC_METERS"
        Me.BandedGridColumn17.Name = "BandedGridColumn17"
        Me.BandedGridColumn17.Visible = True
        Me.BandedGridColumn17.VisibleIndex = 4
        Me.BandedGridColumn17.Width = 57
        '
        'BandedGridColumn1
        '
        Me.BandedGridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn1.Caption = "价格类型"
        Me.BandedGridColumn1.ColumnEdit = Me.RepositoryItemComboBox1
        Me.BandedGridColumn1.FieldName = "RULE_TYPE"
        Me.BandedGridColumn1.Name = "BandedGridColumn1"
        Me.BandedGridColumn1.Visible = True
        Me.BandedGridColumn1.VisibleIndex = 5
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Items.AddRange(New Object() {"含税价", "不含税价", "预估"})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'col1
        '
        Me.col1.AppearanceCell.Options.UseTextOptions = True
        Me.col1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col1.AppearanceHeader.Options.UseTextOptions = True
        Me.col1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col1.Caption = "车型1"
        Me.col1.FieldName = "CAR1"
        Me.col1.Name = "col1"
        Me.col1.Visible = True
        Me.col1.VisibleIndex = 6
        '
        'col2
        '
        Me.col2.AppearanceCell.Options.UseTextOptions = True
        Me.col2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col2.AppearanceHeader.Options.UseTextOptions = True
        Me.col2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col2.Caption = "车型2"
        Me.col2.FieldName = "CAR2"
        Me.col2.Name = "col2"
        Me.col2.Visible = True
        Me.col2.VisibleIndex = 7
        '
        'col3
        '
        Me.col3.AppearanceCell.Options.UseTextOptions = True
        Me.col3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col3.AppearanceHeader.Options.UseTextOptions = True
        Me.col3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col3.Caption = "车型3"
        Me.col3.FieldName = "CAR3"
        Me.col3.Name = "col3"
        Me.col3.Visible = True
        Me.col3.VisibleIndex = 8
        '
        'col4
        '
        Me.col4.AppearanceCell.Options.UseTextOptions = True
        Me.col4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col4.AppearanceHeader.Options.UseTextOptions = True
        Me.col4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col4.Caption = "车型4"
        Me.col4.FieldName = "CAR4"
        Me.col4.Name = "col4"
        Me.col4.Visible = True
        Me.col4.VisibleIndex = 9
        '
        'col5
        '
        Me.col5.AppearanceCell.Options.UseTextOptions = True
        Me.col5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col5.AppearanceHeader.Options.UseTextOptions = True
        Me.col5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col5.Caption = "车型5"
        Me.col5.FieldName = "CAR5"
        Me.col5.Name = "col5"
        Me.col5.Visible = True
        Me.col5.VisibleIndex = 10
        '
        'BandedGridColumn18
        '
        Me.BandedGridColumn18.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn18.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn18.AppearanceHeader.Options.UseTextOptions = True
        Me.BandedGridColumn18.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn18.Caption = "备注"
        Me.BandedGridColumn18.FieldName = "REMARK"
        Me.BandedGridColumn18.Name = "BandedGridColumn18"
        Me.BandedGridColumn18.Visible = True
        Me.BandedGridColumn18.VisibleIndex = 11
        Me.BandedGridColumn18.Width = 88
        '
        'CButton1
        '
        Me.CButton1.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton1.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton1.Appearance.Options.UseBackColor = True
        Me.CButton1.Appearance.Options.UseBorderColor = True
        Me.CButton1.Appearance.Options.UseForeColor = True
        Me.CButton1.ButtonColor = TMS.GUI.Control.buttonColor.Purple
        Me.CButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton1.Location = New System.Drawing.Point(166, 34)
        Me.CButton1.Margin = New System.Windows.Forms.Padding(10)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(94, 27)
        Me.CButton1.TabIndex = 181
        Me.CButton1.Tag = ""
        Me.CButton1.Text = "批量删除行"
        '
        'CButton2
        '
        Me.CButton2.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton2.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton2.Appearance.Options.UseBackColor = True
        Me.CButton2.Appearance.Options.UseBorderColor = True
        Me.CButton2.Appearance.Options.UseForeColor = True
        Me.CButton2.ButtonColor = TMS.GUI.Control.buttonColor.Purple
        Me.CButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton2.Location = New System.Drawing.Point(10, 34)
        Me.CButton2.Margin = New System.Windows.Forms.Padding(10)
        Me.CButton2.Name = "CButton2"
        Me.CButton2.Size = New System.Drawing.Size(67, 27)
        Me.CButton2.TabIndex = 179
        Me.CButton2.Tag = ""
        Me.CButton2.Text = "导入"
        '
        'CButton3
        '
        Me.CButton3.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton3.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton3.Appearance.Options.UseBackColor = True
        Me.CButton3.Appearance.Options.UseBorderColor = True
        Me.CButton3.Appearance.Options.UseForeColor = True
        Me.CButton3.ButtonColor = TMS.GUI.Control.buttonColor.Purple
        Me.CButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton3.Location = New System.Drawing.Point(88, 34)
        Me.CButton3.Margin = New System.Windows.Forms.Padding(10)
        Me.CButton3.Name = "CButton3"
        Me.CButton3.Size = New System.Drawing.Size(67, 27)
        Me.CButton3.TabIndex = 180
        Me.CButton3.Tag = ""
        Me.CButton3.Text = "新增行"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.Label10)
        Me.XtraTabPage1.Controls.Add(Me.grdRule)
        Me.XtraTabPage1.Controls.Add(Me.edtMultiDelete)
        Me.XtraTabPage1.Controls.Add(Me.edtImport)
        Me.XtraTabPage1.Controls.Add(Me.edtNew)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Padding = New System.Windows.Forms.Padding(10, 70, 10, 10)
        Me.XtraTabPage1.Size = New System.Drawing.Size(781, 703)
        Me.XtraTabPage1.Text = "合同运价（旧版）"
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(526, 1)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(246, 68)
        Me.Label10.TabIndex = 179
        Me.Label10.Text = "1.表格右键导出的excel就是导入模板。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2.多个品牌或车型请用/分割" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3.出发地，目的地，品牌，开票金额必须填写" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4.车型默认不填写，表示匹配全部车型" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.LinkLabel3)
        Me.XtraTabPage2.Controls.Add(Me.LinkLabel2)
        Me.XtraTabPage2.Controls.Add(Me.LinkLabel1)
        Me.XtraTabPage2.Controls.Add(Me.GroupBox2)
        Me.XtraTabPage2.Controls.Add(Me.GroupBox1)
        Me.XtraTabPage2.Controls.Add(Me.grdRule2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Padding = New System.Windows.Forms.Padding(10, 120, 10, 10)
        Me.XtraTabPage2.Size = New System.Drawing.Size(781, 703)
        Me.XtraTabPage2.Text = "地址匹配规则(旧版)"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(13, 88)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(44, 17)
        Me.LinkLabel3.TabIndex = 187
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "全不选"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(13, 65)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(32, 17)
        Me.LinkLabel2.TabIndex = 186
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "反选"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(13, 42)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(32, 17)
        Me.LinkLabel1.TabIndex = 185
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "全选"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox2.Controls.Add(Me.edt6)
        Me.GroupBox2.Controls.Add(Me.edt4)
        Me.GroupBox2.Controls.Add(Me.edt5)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(346, 14)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(264, 100)
        Me.GroupBox2.TabIndex = 184
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "目的地匹配规则"
        '
        'edt6
        '
        Me.edt6.Appearance.BackColor = System.Drawing.Color.White
        Me.edt6.Appearance.BorderColor = System.Drawing.Color.Black
        Me.edt6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.edt6.Appearance.Options.UseBackColor = True
        Me.edt6.Appearance.Options.UseBorderColor = True
        Me.edt6.Appearance.Options.UseForeColor = True
        Me.edt6.ButtonColor = TMS.GUI.Control.buttonColor.Purple
        Me.edt6.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edt6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.edt6.Location = New System.Drawing.Point(179, 62)
        Me.edt6.Margin = New System.Windows.Forms.Padding(10)
        Me.edt6.Name = "edt6"
        Me.edt6.Size = New System.Drawing.Size(71, 25)
        Me.edt6.TabIndex = 186
        Me.edt6.Text = "重新设置"
        '
        'edt4
        '
        Me.edt4.Appearance.BackColor = System.Drawing.Color.White
        Me.edt4.Appearance.BorderColor = System.Drawing.Color.Black
        Me.edt4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.edt4.Appearance.Options.UseBackColor = True
        Me.edt4.Appearance.Options.UseBorderColor = True
        Me.edt4.Appearance.Options.UseForeColor = True
        Me.edt4.ButtonColor = TMS.GUI.Control.buttonColor.Purple
        Me.edt4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edt4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.edt4.Location = New System.Drawing.Point(13, 28)
        Me.edt4.Margin = New System.Windows.Forms.Padding(10)
        Me.edt4.Name = "edt4"
        Me.edt4.Size = New System.Drawing.Size(146, 25)
        Me.edt4.TabIndex = 178
        Me.edt4.Tag = ""
        Me.edt4.Text = "设置为完全匹配"
        '
        'edt5
        '
        Me.edt5.Appearance.BackColor = System.Drawing.Color.White
        Me.edt5.Appearance.BorderColor = System.Drawing.Color.Black
        Me.edt5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.edt5.Appearance.Options.UseBackColor = True
        Me.edt5.Appearance.Options.UseBorderColor = True
        Me.edt5.Appearance.Options.UseForeColor = True
        Me.edt5.ButtonColor = TMS.GUI.Control.buttonColor.Purple
        Me.edt5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edt5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.edt5.Location = New System.Drawing.Point(13, 62)
        Me.edt5.Margin = New System.Windows.Forms.Padding(10)
        Me.edt5.Name = "edt5"
        Me.edt5.Size = New System.Drawing.Size(146, 25)
        Me.edt5.TabIndex = 182
        Me.edt5.Tag = ""
        Me.edt5.Text = "根据地理位置自动设置"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.LavenderBlush
        Me.GroupBox1.Controls.Add(Me.edt3)
        Me.GroupBox1.Controls.Add(Me.edt1)
        Me.GroupBox1.Controls.Add(Me.edt2)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Fuchsia
        Me.GroupBox1.Location = New System.Drawing.Point(68, 14)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(272, 100)
        Me.GroupBox1.TabIndex = 183
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "出发地匹配规则"
        '
        'edt3
        '
        Me.edt3.Appearance.BackColor = System.Drawing.Color.White
        Me.edt3.Appearance.BorderColor = System.Drawing.Color.Black
        Me.edt3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.edt3.Appearance.Options.UseBackColor = True
        Me.edt3.Appearance.Options.UseBorderColor = True
        Me.edt3.Appearance.Options.UseForeColor = True
        Me.edt3.ButtonColor = TMS.GUI.Control.buttonColor.Purple
        Me.edt3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edt3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.edt3.Location = New System.Drawing.Point(179, 62)
        Me.edt3.Margin = New System.Windows.Forms.Padding(10)
        Me.edt3.Name = "edt3"
        Me.edt3.Size = New System.Drawing.Size(75, 25)
        Me.edt3.TabIndex = 184
        Me.edt3.Tag = ""
        Me.edt3.Text = "重新设置"
        '
        'edt1
        '
        Me.edt1.Appearance.BackColor = System.Drawing.Color.White
        Me.edt1.Appearance.BorderColor = System.Drawing.Color.Black
        Me.edt1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.edt1.Appearance.Options.UseBackColor = True
        Me.edt1.Appearance.Options.UseBorderColor = True
        Me.edt1.Appearance.Options.UseForeColor = True
        Me.edt1.ButtonColor = TMS.GUI.Control.buttonColor.Purple
        Me.edt1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edt1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.edt1.Location = New System.Drawing.Point(13, 28)
        Me.edt1.Margin = New System.Windows.Forms.Padding(10)
        Me.edt1.Name = "edt1"
        Me.edt1.Size = New System.Drawing.Size(146, 25)
        Me.edt1.TabIndex = 178
        Me.edt1.Tag = ""
        Me.edt1.Text = "设置为完全匹配"
        '
        'edt2
        '
        Me.edt2.Appearance.BackColor = System.Drawing.Color.White
        Me.edt2.Appearance.BorderColor = System.Drawing.Color.Black
        Me.edt2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.edt2.Appearance.Options.UseBackColor = True
        Me.edt2.Appearance.Options.UseBorderColor = True
        Me.edt2.Appearance.Options.UseForeColor = True
        Me.edt2.ButtonColor = TMS.GUI.Control.buttonColor.Purple
        Me.edt2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edt2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.edt2.Location = New System.Drawing.Point(13, 62)
        Me.edt2.Margin = New System.Windows.Forms.Padding(10)
        Me.edt2.Name = "edt2"
        Me.edt2.Size = New System.Drawing.Size(146, 25)
        Me.edt2.TabIndex = 182
        Me.edt2.Tag = ""
        Me.edt2.Text = "根据地理位置自动设置"
        '
        'grdRule2
        '
        Me.grdRule2.BizType = ""
        Me.grdRule2.CanExport = True
        Me.grdRule2.CanF1Copy = False
        Me.grdRule2.CanPrint = False
        Me.grdRule2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdRule2.Location = New System.Drawing.Point(10, 120)
        Me.grdRule2.MainView = Me.gvRule2
        Me.grdRule2.Name = "grdRule2"
        Me.grdRule2.QuickUpdateView = False
        Me.grdRule2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.repPipei, Me.repDistrict, Me.repProvince, Me.repCity})
        Me.grdRule2.RowStyleField = ""
        Me.grdRule2.ShowOdd = True
        Me.grdRule2.ShowRowNumber = True
        Me.grdRule2.Size = New System.Drawing.Size(761, 573)
        Me.grdRule2.TabIndex = 181
        Me.grdRule2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvRule2})
        '
        'gvRule2
        '
        Me.gvRule2.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvRule2.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvRule2.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvRule2.Appearance.FocusedRow.Options.UseFont = True
        Me.gvRule2.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvRule2.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.gvRule2.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvRule2.Appearance.OddRow.Options.UseBackColor = True
        Me.gvRule2.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvRule2.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.gvRule2.Appearance.Row.Options.UseFont = True
        Me.gvRule2.Appearance.Row.Options.UseForeColor = True
        Me.gvRule2.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvRule2.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvRule2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.gvRule2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn16, Me.GridColumn9, Me.GridColumn14, Me.GridColumn19, Me.GridColumn18, Me.GridColumn17, Me.GridColumn10, Me.GridColumn22, Me.GridColumn21, Me.GridColumn20, Me.GridColumn15, Me.GridColumn12, Me.GridColumn13})
        Me.gvRule2.GridControl = Me.grdRule2
        Me.gvRule2.GroupRowHeight = 28
        Me.gvRule2.IndicatorWidth = 40
        Me.gvRule2.Name = "gvRule2"
        Me.gvRule2.OptionsPrint.AutoWidth = False
        Me.gvRule2.OptionsView.ColumnAutoWidth = False
        Me.gvRule2.OptionsView.EnableAppearanceOddRow = True
        Me.gvRule2.OptionsView.ShowGroupPanel = False
        Me.gvRule2.RowHeight = 28
        Me.gvRule2.ViewCaption = "合同运价"
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn16.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn16.Caption = "选"
        Me.GridColumn16.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn16.FieldName = "B_SEL"
        Me.GridColumn16.MaxWidth = 200
        Me.GridColumn16.MinWidth = 40
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsFilter.AllowFilter = False
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 0
        Me.GridColumn16.Width = 40
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckEdit1.ValueChecked = New Decimal(New Integer() {1, 0, 0, 0})
        Me.RepositoryItemCheckEdit1.ValueUnchecked = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.BackColor = System.Drawing.Color.LavenderBlush
        Me.GridColumn9.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.AppearanceHeader.ForeColor = System.Drawing.Color.Fuchsia
        Me.GridColumn9.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn9.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.Caption = "出发地"
        Me.GridColumn9.FieldName = "POL"
        Me.GridColumn9.MaxWidth = 200
        Me.GridColumn9.MinWidth = 70
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 1
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceCell.BackColor = System.Drawing.Color.LavenderBlush
        Me.GridColumn14.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn14.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.AppearanceHeader.ForeColor = System.Drawing.Color.Fuchsia
        Me.GridColumn14.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn14.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.Caption = "匹配级别"
        Me.GridColumn14.ColumnEdit = Me.repPipei
        Me.GridColumn14.FieldName = "POL_LEVEL"
        Me.GridColumn14.MaxWidth = 200
        Me.GridColumn14.MinWidth = 70
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 2
        '
        'repPipei
        '
        Me.repPipei.AutoHeight = False
        Me.repPipei.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repPipei.Items.AddRange(New Object() {"", "完全匹配", "省", "市", "区县"})
        Me.repPipei.Name = "repPipei"
        '
        'GridColumn19
        '
        Me.GridColumn19.AppearanceCell.BackColor = System.Drawing.Color.LavenderBlush
        Me.GridColumn19.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn19.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn19.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn19.AppearanceHeader.ForeColor = System.Drawing.Color.Fuchsia
        Me.GridColumn19.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn19.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn19.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn19.Caption = "省"
        Me.GridColumn19.ColumnEdit = Me.repProvince
        Me.GridColumn19.FieldName = "POL_PROVINCE"
        Me.GridColumn19.MinWidth = 70
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 3
        '
        'repProvince
        '
        Me.repProvince.AutoHeight = False
        Me.repProvince.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repProvince.Items.AddRange(New Object() {"北京市", "天津市", "上海市", "重庆市", "河北省", "山西省", "辽宁省", "吉林省", "黑龙江省", "江苏省", "浙江省", "安徽省", "福建省", "江西省", "山东省", "河南省", "湖北省", "湖南省", "广东省", "甘肃省", "四川省", "贵州省", "海南省", "云南省", "青海省", "陕西省", "广西壮族自治区", "西藏自治区", "宁夏回族自治区", "新疆维吾尔自治区", "内蒙古自治区", "澳门特别行政区", "香港特别行政区"})
        Me.repProvince.Name = "repProvince"
        '
        'GridColumn18
        '
        Me.GridColumn18.AppearanceCell.BackColor = System.Drawing.Color.LavenderBlush
        Me.GridColumn18.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn18.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn18.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn18.AppearanceHeader.ForeColor = System.Drawing.Color.Fuchsia
        Me.GridColumn18.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn18.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn18.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn18.Caption = "市"
        Me.GridColumn18.ColumnEdit = Me.repCity
        Me.GridColumn18.FieldName = "POL_CITY"
        Me.GridColumn18.MinWidth = 70
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 4
        '
        'repCity
        '
        Me.repCity.AutoHeight = False
        Me.repCity.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repCity.Name = "repCity"
        '
        'GridColumn17
        '
        Me.GridColumn17.AppearanceCell.BackColor = System.Drawing.Color.LavenderBlush
        Me.GridColumn17.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn17.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn17.AppearanceHeader.ForeColor = System.Drawing.Color.Fuchsia
        Me.GridColumn17.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn17.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn17.Caption = "区县"
        Me.GridColumn17.ColumnEdit = Me.repDistrict
        Me.GridColumn17.FieldName = "POL_DISTRICT"
        Me.GridColumn17.MinWidth = 70
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 5
        '
        'repDistrict
        '
        Me.repDistrict.AutoHeight = False
        Me.repDistrict.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repDistrict.Name = "repDistrict"
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.BackColor = System.Drawing.Color.Lavender
        Me.GridColumn10.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.GridColumn10.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn10.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.Caption = "目的地"
        Me.GridColumn10.FieldName = "DEL"
        Me.GridColumn10.MaxWidth = 200
        Me.GridColumn10.MinWidth = 70
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 6
        '
        'GridColumn22
        '
        Me.GridColumn22.AppearanceCell.BackColor = System.Drawing.Color.Lavender
        Me.GridColumn22.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn22.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn22.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn22.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.GridColumn22.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn22.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn22.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn22.Caption = "省"
        Me.GridColumn22.ColumnEdit = Me.repProvince
        Me.GridColumn22.FieldName = "DEL_PROVINCE"
        Me.GridColumn22.MinWidth = 70
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 8
        '
        'GridColumn21
        '
        Me.GridColumn21.AppearanceCell.BackColor = System.Drawing.Color.Lavender
        Me.GridColumn21.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn21.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn21.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn21.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.GridColumn21.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn21.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn21.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn21.Caption = "市"
        Me.GridColumn21.ColumnEdit = Me.repCity
        Me.GridColumn21.FieldName = "DEL_CITY"
        Me.GridColumn21.MinWidth = 70
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 9
        '
        'GridColumn20
        '
        Me.GridColumn20.AppearanceCell.BackColor = System.Drawing.Color.Lavender
        Me.GridColumn20.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn20.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn20.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn20.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.GridColumn20.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn20.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn20.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn20.Caption = "区县"
        Me.GridColumn20.ColumnEdit = Me.repDistrict
        Me.GridColumn20.FieldName = "DEL_DISTRICT"
        Me.GridColumn20.MinWidth = 70
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 10
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceCell.BackColor = System.Drawing.Color.Lavender
        Me.GridColumn15.AppearanceCell.Options.UseBackColor = True
        Me.GridColumn15.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.AppearanceHeader.ForeColor = System.Drawing.Color.Blue
        Me.GridColumn15.AppearanceHeader.Options.UseForeColor = True
        Me.GridColumn15.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.Caption = "匹配级别"
        Me.GridColumn15.ColumnEdit = Me.repPipei
        Me.GridColumn15.FieldName = "DEL_LEVEL"
        Me.GridColumn15.MaxWidth = 200
        Me.GridColumn15.MinWidth = 70
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 7
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.Caption = "品牌"
        Me.GridColumn12.FieldName = "BRAND"
        Me.GridColumn12.MaxWidth = 200
        Me.GridColumn12.MinWidth = 70
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 11
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.Caption = "车型"
        Me.GridColumn13.FieldName = "CAR_MODEL"
        Me.GridColumn13.MaxWidth = 200
        Me.GridColumn13.MinWidth = 70
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 12
        '
        'edtStatus
        '
        Me.edtStatus.EnterMoveNextControl = True
        Me.edtStatus.Location = New System.Drawing.Point(393, 343)
        Me.edtStatus.Name = "edtStatus"
        Me.edtStatus.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtStatus.Properties.Appearance.Options.UseForeColor = True
        Me.edtStatus.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtStatus.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtStatus.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtStatus.Properties.ReadOnly = True
        Me.edtStatus.Size = New System.Drawing.Size(120, 23)
        Me.edtStatus.TabIndex = 179
        Me.edtStatus.Tag = "S_CONTRACT.STATUS"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(277, 343)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 21)
        Me.Label5.TabIndex = 180
        Me.Label5.Text = "审核状态"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CButton9
        '
        Me.CButton9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton9.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton9.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton9.Appearance.Options.UseBackColor = True
        Me.CButton9.Appearance.Options.UseBorderColor = True
        Me.CButton9.Appearance.Options.UseForeColor = True
        Me.CButton9.ButtonColor = TMS.GUI.Control.buttonColor.Purple
        Me.CButton9.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CButton9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton9.Location = New System.Drawing.Point(210, 735)
        Me.CButton9.Name = "CButton9"
        Me.CButton9.Size = New System.Drawing.Size(82, 30)
        Me.CButton9.TabIndex = 181
        Me.CButton9.Text = "取消审核"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(277, 426)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 21)
        Me.Label9.TabIndex = 182
        Me.Label9.Text = "备注"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MemoEdit1
        '
        Me.MemoEdit1.Location = New System.Drawing.Point(393, 426)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Size = New System.Drawing.Size(166, 77)
        Me.MemoEdit1.TabIndex = 183
        Me.MemoEdit1.Tag = "S_CONTRACT.REMARK"
        '
        'edtBrand
        '
        Me.edtBrand.Location = New System.Drawing.Point(137, 424)
        Me.edtBrand.Name = "edtBrand"
        Me.edtBrand.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtBrand.Properties.Appearance.Options.UseForeColor = True
        Me.edtBrand.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtBrand.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtBrand.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtBrand.Size = New System.Drawing.Size(120, 79)
        Me.edtBrand.TabIndex = 15
        Me.edtBrand.Tag = "S_CONTRACT.BRAND"
        '
        'edtAuto
        '
        Me.edtAuto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.edtAuto.EnterMoveNextControl = True
        Me.edtAuto.Location = New System.Drawing.Point(22, 690)
        Me.edtAuto.Name = "edtAuto"
        Me.edtAuto.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.edtAuto.Properties.Appearance.Options.UseForeColor = True
        Me.edtAuto.Properties.Caption = "自动匹配运价"
        Me.edtAuto.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.edtAuto.Properties.ValueChecked = New Decimal(New Integer() {1, 0, 0, 0})
        Me.edtAuto.Properties.ValueUnchecked = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edtAuto.Size = New System.Drawing.Size(109, 19)
        Me.edtAuto.TabIndex = 18
        Me.edtAuto.Tag = "S_CONTRACT.B_AUTO"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.Location = New System.Drawing.Point(137, 679)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(422, 42)
        Me.Label2.TabIndex = 186
        Me.Label2.Text = "*当运输日期在合同生效期间时，系统自动匹配运价合同，并生成运费。"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(21, 19)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(110, 21)
        Me.Label14.TabIndex = 150
        Me.Label14.Text = "序号"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit1
        '
        Me.CTextEdit1.EnterMoveNextControl = True
        Me.CTextEdit1.Location = New System.Drawing.Point(137, 19)
        Me.CTextEdit1.Name = "CTextEdit1"
        Me.CTextEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit1.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit1.TabIndex = 0
        Me.CTextEdit1.Tag = "S_CONTRACT.SEQ_NO"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(21, 46)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(110, 21)
        Me.Label15.TabIndex = 150
        Me.Label15.Text = "合同属性"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit2
        '
        Me.CTextEdit2.EnterMoveNextControl = True
        Me.CTextEdit2.Location = New System.Drawing.Point(137, 46)
        Me.CTextEdit2.Name = "CTextEdit2"
        Me.CTextEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit2.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit2.TabIndex = 1
        Me.CTextEdit2.Tag = "S_CONTRACT.CON_TYPE"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(21, 100)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(110, 21)
        Me.Label16.TabIndex = 150
        Me.Label16.Text = "客户对接人"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit3
        '
        Me.CTextEdit3.EnterMoveNextControl = True
        Me.CTextEdit3.Location = New System.Drawing.Point(137, 100)
        Me.CTextEdit3.Name = "CTextEdit3"
        Me.CTextEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit3.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit3.TabIndex = 3
        Me.CTextEdit3.Tag = "S_CONTRACT.CUS_PEP"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(21, 127)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(110, 21)
        Me.Label17.TabIndex = 150
        Me.Label17.Text = "联系方式"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit4
        '
        Me.CTextEdit4.EnterMoveNextControl = True
        Me.CTextEdit4.Location = New System.Drawing.Point(137, 127)
        Me.CTextEdit4.Name = "CTextEdit4"
        Me.CTextEdit4.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit4.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit4.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit4.TabIndex = 4
        Me.CTextEdit4.Tag = "S_CONTRACT.CUS_TEL"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(21, 208)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(110, 21)
        Me.Label18.TabIndex = 180
        Me.Label18.Text = "剩余天数"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtDayLeft
        '
        Me.edtDayLeft.EnterMoveNextControl = True
        Me.edtDayLeft.Location = New System.Drawing.Point(137, 208)
        Me.edtDayLeft.Name = "edtDayLeft"
        Me.edtDayLeft.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtDayLeft.Properties.Appearance.Options.UseForeColor = True
        Me.edtDayLeft.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtDayLeft.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtDayLeft.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtDayLeft.Properties.ReadOnly = True
        Me.edtDayLeft.Size = New System.Drawing.Size(120, 23)
        Me.edtDayLeft.TabIndex = 7
        Me.edtDayLeft.Tag = "S_CONTRACT.DAY_LEFT"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(21, 316)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(110, 21)
        Me.Label19.TabIndex = 164
        Me.Label19.Text = "价格"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit6
        '
        Me.CTextEdit6.EnterMoveNextControl = True
        Me.CTextEdit6.Location = New System.Drawing.Point(137, 316)
        Me.CTextEdit6.Name = "CTextEdit6"
        Me.CTextEdit6.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit6.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit6.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit6.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit6.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit6.TabIndex = 11
        Me.CTextEdit6.Tag = "S_CONTRACT.PRICE"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(21, 343)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(110, 21)
        Me.Label20.TabIndex = 164
        Me.Label20.Text = "对账方式"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit7
        '
        Me.CTextEdit7.EnterMoveNextControl = True
        Me.CTextEdit7.Location = New System.Drawing.Point(137, 343)
        Me.CTextEdit7.Name = "CTextEdit7"
        Me.CTextEdit7.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit7.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit7.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit7.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit7.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit7.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit7.TabIndex = 12
        Me.CTextEdit7.Tag = "S_CONTRACT.CHECK_TYPE"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(21, 370)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(110, 21)
        Me.Label21.TabIndex = 164
        Me.Label21.Text = "支付方式"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit8
        '
        Me.CTextEdit8.EnterMoveNextControl = True
        Me.CTextEdit8.Location = New System.Drawing.Point(137, 370)
        Me.CTextEdit8.Name = "CTextEdit8"
        Me.CTextEdit8.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit8.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit8.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit8.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit8.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit8.TabIndex = 13
        Me.CTextEdit8.Tag = "S_CONTRACT.PAY_TYPE"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(21, 397)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(110, 21)
        Me.Label22.TabIndex = 164
        Me.Label22.Text = "我司对接人"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit9
        '
        Me.CTextEdit9.EnterMoveNextControl = True
        Me.CTextEdit9.Location = New System.Drawing.Point(137, 397)
        Me.CTextEdit9.Name = "CTextEdit9"
        Me.CTextEdit9.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit9.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit9.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit9.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit9.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit9.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit9.TabIndex = 14
        Me.CTextEdit9.Tag = "S_CONTRACT.ME_PEP"
        '
        'edtExchange
        '
        Me.edtExchange.Appearance.BackColor = System.Drawing.Color.White
        Me.edtExchange.Appearance.BorderColor = System.Drawing.Color.Black
        Me.edtExchange.Appearance.ForeColor = System.Drawing.Color.Black
        Me.edtExchange.Appearance.Options.UseBackColor = True
        Me.edtExchange.Appearance.Options.UseBorderColor = True
        Me.edtExchange.Appearance.Options.UseForeColor = True
        Me.edtExchange.ButtonColor = TMS.GUI.Control.buttonColor.Purple
        Me.edtExchange.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtExchange.Cursor = System.Windows.Forms.Cursors.Hand
        Me.edtExchange.Location = New System.Drawing.Point(354, 19)
        Me.edtExchange.Name = "edtExchange"
        Me.edtExchange.Size = New System.Drawing.Size(75, 21)
        Me.edtExchange.TabIndex = 323
        Me.edtExchange.Tag = ""
        Me.edtExchange.Text = "替换附件"
        '
        'CGridControl1
        '
        Me.CGridControl1.BizType = ""
        Me.CGridControl1.CanExport = True
        Me.CGridControl1.CanF1Copy = False
        Me.CGridControl1.CanPrint = False
        Me.CGridControl1.Location = New System.Drawing.Point(273, 44)
        Me.CGridControl1.MainView = Me.GridView4
        Me.CGridControl1.Name = "CGridControl1"
        Me.CGridControl1.QuickUpdateView = False
        Me.CGridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemHyperLinkEdit1})
        Me.CGridControl1.RowStyleField = ""
        Me.CGridControl1.ShowOdd = True
        Me.CGridControl1.ShowRowNumber = False
        Me.CGridControl1.Size = New System.Drawing.Size(286, 239)
        Me.CGridControl1.TabIndex = 322
        Me.CGridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView4.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView4.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView4.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView4.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView4.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView4.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView4.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.GridView4.Appearance.Row.Options.UseFont = True
        Me.GridView4.Appearance.Row.Options.UseForeColor = True
        Me.GridView4.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView4.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn35, Me.GridColumn36})
        Me.GridView4.GridControl = Me.CGridControl1
        Me.GridView4.GroupRowHeight = 28
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsPrint.AutoWidth = False
        Me.GridView4.OptionsView.EnableAppearanceOddRow = True
        Me.GridView4.OptionsView.ShowGroupPanel = False
        Me.GridView4.OptionsView.ShowViewCaption = True
        Me.GridView4.RowHeight = 28
        Me.GridView4.ViewCaption = "合同档案"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "序号"
        Me.GridColumn1.FieldName = "SEQ_NO"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 49
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "文件名"
        Me.GridColumn35.FieldName = "NAME"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 1
        Me.GridColumn35.Width = 183
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "双击查看"
        Me.GridColumn36.ColumnEdit = Me.RepositoryItemHyperLinkEdit1
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.OptionsColumn.AllowEdit = False
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 2
        Me.GridColumn36.Width = 69
        '
        'RepositoryItemHyperLinkEdit1
        '
        Me.RepositoryItemHyperLinkEdit1.AutoHeight = False
        Me.RepositoryItemHyperLinkEdit1.Name = "RepositoryItemHyperLinkEdit1"
        Me.RepositoryItemHyperLinkEdit1.NullText = "查看"
        Me.RepositoryItemHyperLinkEdit1.SingleClick = True
        '
        'edtUpload
        '
        Me.edtUpload.Appearance.BackColor = System.Drawing.Color.White
        Me.edtUpload.Appearance.BorderColor = System.Drawing.Color.Black
        Me.edtUpload.Appearance.ForeColor = System.Drawing.Color.Black
        Me.edtUpload.Appearance.Options.UseBackColor = True
        Me.edtUpload.Appearance.Options.UseBorderColor = True
        Me.edtUpload.Appearance.Options.UseForeColor = True
        Me.edtUpload.ButtonColor = TMS.GUI.Control.buttonColor.Purple
        Me.edtUpload.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtUpload.Cursor = System.Windows.Forms.Cursors.Hand
        Me.edtUpload.Location = New System.Drawing.Point(273, 19)
        Me.edtUpload.Name = "edtUpload"
        Me.edtUpload.Size = New System.Drawing.Size(75, 21)
        Me.edtUpload.TabIndex = 321
        Me.edtUpload.Tag = ""
        Me.edtUpload.Text = "上传附件"
        '
        'edtDelete
        '
        Me.edtDelete.Appearance.BackColor = System.Drawing.Color.White
        Me.edtDelete.Appearance.BorderColor = System.Drawing.Color.Black
        Me.edtDelete.Appearance.ForeColor = System.Drawing.Color.Black
        Me.edtDelete.Appearance.Options.UseBackColor = True
        Me.edtDelete.Appearance.Options.UseBorderColor = True
        Me.edtDelete.Appearance.Options.UseForeColor = True
        Me.edtDelete.ButtonColor = TMS.GUI.Control.buttonColor.Purple
        Me.edtDelete.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.edtDelete.Location = New System.Drawing.Point(484, 19)
        Me.edtDelete.Name = "edtDelete"
        Me.edtDelete.Size = New System.Drawing.Size(75, 21)
        Me.edtDelete.TabIndex = 320
        Me.edtDelete.Tag = ""
        Me.edtDelete.Text = "删除"
        '
        'CTextEdit5
        '
        Me.CTextEdit5.EnterMoveNextControl = True
        Me.CTextEdit5.Location = New System.Drawing.Point(393, 316)
        Me.CTextEdit5.Name = "CTextEdit5"
        Me.CTextEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit5.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit5.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit5.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit5.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit5.TabIndex = 144
        Me.CTextEdit5.Tag = "S_CONTRACT.JOB_TYPE"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(21, 289)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(110, 21)
        Me.Label23.TabIndex = 164
        Me.Label23.Text = "主合同号"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit10
        '
        Me.CTextEdit10.EnterMoveNextControl = True
        Me.CTextEdit10.Location = New System.Drawing.Point(137, 289)
        Me.CTextEdit10.Name = "CTextEdit10"
        Me.CTextEdit10.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit10.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit10.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit10.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit10.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit10.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit10.TabIndex = 10
        Me.CTextEdit10.Tag = "S_CONTRACT.PARENT_CONTRACT_NO"
        '
        'CCheckEdit1
        '
        Me.CCheckEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CCheckEdit1.EnterMoveNextControl = True
        Me.CCheckEdit1.Location = New System.Drawing.Point(22, 654)
        Me.CCheckEdit1.Name = "CCheckEdit1"
        Me.CCheckEdit1.Properties.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CCheckEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CCheckEdit1.Properties.Caption = "自动顺延"
        Me.CCheckEdit1.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.CCheckEdit1.Properties.ValueChecked = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CCheckEdit1.Properties.ValueUnchecked = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CCheckEdit1.Size = New System.Drawing.Size(96, 19)
        Me.CCheckEdit1.TabIndex = 16
        Me.CCheckEdit1.Tag = "S_CONTRACT.B_NEW"
        '
        'CCheckEdit2
        '
        Me.CCheckEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CCheckEdit2.EnterMoveNextControl = True
        Me.CCheckEdit2.Location = New System.Drawing.Point(135, 654)
        Me.CCheckEdit2.Name = "CCheckEdit2"
        Me.CCheckEdit2.Properties.Appearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CCheckEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.CCheckEdit2.Properties.Caption = "过期合同（不提醒）"
        Me.CCheckEdit2.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.CCheckEdit2.Properties.ValueChecked = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CCheckEdit2.Properties.ValueUnchecked = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CCheckEdit2.Size = New System.Drawing.Size(143, 19)
        Me.CCheckEdit2.TabIndex = 17
        Me.CCheckEdit2.Tag = "S_CONTRACT.B_OLD"
        '
        'CTextEdit11
        '
        Me.CTextEdit11.EnterMoveNextControl = True
        Me.CTextEdit11.Location = New System.Drawing.Point(137, 509)
        Me.CTextEdit11.Name = "CTextEdit11"
        Me.CTextEdit11.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit11.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit11.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit11.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit11.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit11.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit11.TabIndex = 324
        Me.CTextEdit11.Tag = "S_CONTRACT.NAME1"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(21, 509)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(110, 21)
        Me.Label24.TabIndex = 325
        Me.Label24.Text = "车型1"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit12
        '
        Me.CTextEdit12.EnterMoveNextControl = True
        Me.CTextEdit12.Location = New System.Drawing.Point(137, 538)
        Me.CTextEdit12.Name = "CTextEdit12"
        Me.CTextEdit12.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit12.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit12.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit12.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit12.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit12.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit12.TabIndex = 326
        Me.CTextEdit12.Tag = "S_CONTRACT.NAME2"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(21, 538)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(110, 21)
        Me.Label25.TabIndex = 327
        Me.Label25.Text = "车型2"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit13
        '
        Me.CTextEdit13.EnterMoveNextControl = True
        Me.CTextEdit13.Location = New System.Drawing.Point(393, 509)
        Me.CTextEdit13.Name = "CTextEdit13"
        Me.CTextEdit13.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit13.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit13.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit13.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit13.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit13.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit13.TabIndex = 330
        Me.CTextEdit13.Tag = "S_CONTRACT.NAME4"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(277, 509)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(110, 21)
        Me.Label26.TabIndex = 331
        Me.Label26.Text = "车型4"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit14
        '
        Me.CTextEdit14.EnterMoveNextControl = True
        Me.CTextEdit14.Location = New System.Drawing.Point(137, 569)
        Me.CTextEdit14.Name = "CTextEdit14"
        Me.CTextEdit14.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit14.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit14.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit14.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit14.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit14.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit14.TabIndex = 328
        Me.CTextEdit14.Tag = "S_CONTRACT.NAME3"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(21, 569)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(110, 21)
        Me.Label27.TabIndex = 329
        Me.Label27.Text = "车型3"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit15
        '
        Me.CTextEdit15.EnterMoveNextControl = True
        Me.CTextEdit15.Location = New System.Drawing.Point(393, 536)
        Me.CTextEdit15.Name = "CTextEdit15"
        Me.CTextEdit15.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit15.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit15.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit15.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit15.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit15.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit15.TabIndex = 332
        Me.CTextEdit15.Tag = "S_CONTRACT.NAME5"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(277, 536)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(110, 21)
        Me.Label28.TabIndex = 333
        Me.Label28.Text = "车型5"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Location = New System.Drawing.Point(279, 575)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(68, 17)
        Me.LinkLabel4.TabIndex = 334
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "刷新价格表"
        '
        'ucContractDetail
        '
        Me.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.LookAndFeel.SkinName = "Sharp Plus"
        Me.Name = "ucContractDetail"
        Me.Size = New System.Drawing.Size(1384, 795)
        Me.pnl.ResumeLayout(False)
        Me.pnl.PerformLayout()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCustomer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtBeginF.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtBeginF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtEndF.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtEndF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCreateBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCreateDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdRule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvRule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.grdNew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvNew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.grdRule2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvRule2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repPipei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repProvince, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repDistrict, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtBrand.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtAuto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDayLeft.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CCheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
