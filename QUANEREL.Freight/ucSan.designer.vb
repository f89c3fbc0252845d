Partial Class ucSan
    Inherits TMS.GUI.Control.CUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Me.CAddButton1 = New TMS.GUI.Control.CAddButton
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.CButtonEdit1 = New TMS.GUI.Control.CButtonEdit
        Me.CTextEdit6 = New TMS.GUI.Control.CTextEdit
        Me.Label16 = New System.Windows.Forms.Label
        Me.grdPrice = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.CComboBoxEdit1 = New TMS.GUI.Control.CComboBoxEdit
        Me.CButton7 = New TMS.GUI.Control.CButton
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.CTextEdit5 = New TMS.GUI.Control.CTextEdit
        Me.grdFen = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.CTextEdit16 = New TMS.GUI.Control.CTextEdit
        Me.CDateEdit3 = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.Label7 = New System.Windows.Forms.Label
        Me.CButton2 = New TMS.GUI.Control.CButton
        Me.CButton4 = New TMS.GUI.Control.CButton
        Me.CButton1 = New TMS.GUI.Control.CButton
        Me.edtDel = New TMS.GUI.Control.CPopupEdit
        Me.edtPol = New TMS.GUI.Control.CPopupEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.edtCustomer = New TMS.GUI.Control.CPopupEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.CComboBoxEdit7 = New TMS.GUI.Control.CComboBoxEdit
        Me.CDateEdit2 = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.Label31 = New System.Windows.Forms.Label
        Me.CTextEdit15 = New TMS.GUI.Control.CTextEdit
        Me.Label29 = New System.Windows.Forms.Label
        Me.CDateEdit1 = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.Label28 = New System.Windows.Forms.Label
        Me.CmruEdit5 = New TMS.GUI.Control.CMRUEdit
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.CTextEdit14 = New TMS.GUI.Control.CTextEdit
        Me.CTextEdit13 = New TMS.GUI.Control.CTextEdit
        Me.Label24 = New System.Windows.Forms.Label
        Me.CTextEdit12 = New TMS.GUI.Control.CTextEdit
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.CTextEdit11 = New TMS.GUI.Control.CTextEdit
        Me.CComboBoxEdit6 = New TMS.GUI.Control.CComboBoxEdit
        Me.CComboBoxEdit5 = New TMS.GUI.Control.CComboBoxEdit
        Me.Label21 = New System.Windows.Forms.Label
        Me.CTextEdit10 = New TMS.GUI.Control.CTextEdit
        Me.Label20 = New System.Windows.Forms.Label
        Me.CComboBoxEdit4 = New TMS.GUI.Control.CComboBoxEdit
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.CTextEdit9 = New TMS.GUI.Control.CTextEdit
        Me.CComboBoxEdit3 = New TMS.GUI.Control.CComboBoxEdit
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.CTextEdit8 = New TMS.GUI.Control.CTextEdit
        Me.Label11 = New System.Windows.Forms.Label
        Me.CTextEdit7 = New TMS.GUI.Control.CTextEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.CTextEdit4 = New TMS.GUI.Control.CTextEdit
        Me.CTextEdit17 = New TMS.GUI.Control.CTextEdit
        Me.CTextEdit3 = New TMS.GUI.Control.CTextEdit
        Me.CTextEdit2 = New TMS.GUI.Control.CTextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.CTextEdit1 = New TMS.GUI.Control.CTextEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.CButton3 = New TMS.GUI.Control.CButton
        Me.CButton9 = New TMS.GUI.Control.CButton
        Me.CButton8 = New TMS.GUI.Control.CButton
        Me.CSaveButton1 = New TMS.GUI.Control.CSaveButton
        Me.grdList = New TMS.GUI.Control.CGridControl(Me.components)
        Me.grvList = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.CButton10 = New TMS.GUI.Control.CButton
        Me.CButton5 = New TMS.GUI.Control.CButton
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.CButton6 = New TMS.GUI.Control.CButton
        Me.CButton11 = New TMS.GUI.Control.CButton
        Me.grdNum = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnCopy = New TMS.GUI.Control.CButton
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.pnl.SuspendLayout()
        CType(Me.CButtonEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdFen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit3.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtPol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCustomer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CComboBoxEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CmruEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CComboBoxEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CComboBoxEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CComboBoxEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CComboBoxEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemDateEdit1.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl
        '
        Me.pnl.Appearance.BackColor = System.Drawing.Color.White
        Me.pnl.Appearance.Options.UseBackColor = True
        Me.pnl.Controls.Add(Me.LinkLabel5)
        Me.pnl.Controls.Add(Me.btnCopy)
        Me.pnl.Controls.Add(Me.SplitContainer1)
        Me.pnl.Controls.Add(Me.CButton11)
        Me.pnl.Controls.Add(Me.CButton6)
        Me.pnl.Controls.Add(Me.CButton8)
        Me.pnl.Controls.Add(Me.CSaveButton1)
        Me.pnl.Size = New System.Drawing.Size(1225, 669)
        '
        'CAddButton1
        '
        Me.CAddButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CAddButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CAddButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CAddButton1.Appearance.Options.UseBackColor = True
        Me.CAddButton1.Appearance.Options.UseBorderColor = True
        Me.CAddButton1.Appearance.Options.UseForeColor = True
        Me.CAddButton1.ButtonColor = TMS.GUI.Control.buttonColor.Green
        Me.CAddButton1.ButtonStyle = CType(3, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CAddButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAddButton1.Location = New System.Drawing.Point(19, 24)
        Me.CAddButton1.Name = "CAddButton1"
        Me.CAddButton1.Size = New System.Drawing.Size(87, 33)
        Me.CAddButton1.TabIndex = 87
        Me.CAddButton1.Text = "新增(&A)"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Location = New System.Drawing.Point(785, 11)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(56, 17)
        Me.LinkLabel4.TabIndex = 100
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "批量复制"
        '
        'CButtonEdit1
        '
        Me.CButtonEdit1.EnterMoveNextControl = True
        Me.CButtonEdit1.Location = New System.Drawing.Point(714, 37)
        Me.CButtonEdit1.Name = "CButtonEdit1"
        Me.CButtonEdit1.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CButtonEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CButtonEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.CButtonEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CButtonEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CButtonEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CButtonEdit1.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CButtonEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(3, DevExpress.XtraEditors.Controls.ButtonPredefines)), New DevExpress.XtraEditors.Controls.EditorButton(CType(2, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.CButtonEdit1.Properties.NullValuePrompt = "质损描述"
        Me.CButtonEdit1.Properties.NullValuePromptShowForEmptyValue = True
        Me.CButtonEdit1.Size = New System.Drawing.Size(165, 23)
        Me.CButtonEdit1.TabIndex = 7
        Me.CButtonEdit1.Tag = "IFM_PRE_LIST.DMG_DESC"
        '
        'CTextEdit6
        '
        Me.CTextEdit6.EnterMoveNextControl = True
        Me.CTextEdit6.Location = New System.Drawing.Point(784, 66)
        Me.CTextEdit6.Name = "CTextEdit6"
        Me.CTextEdit6.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CTextEdit6.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit6.Properties.Appearance.Options.UseBackColor = True
        Me.CTextEdit6.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit6.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit6.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit6.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CTextEdit6.Properties.NullValuePrompt = "办事处"
        Me.CTextEdit6.Properties.NullValuePromptShowForEmptyValue = True
        Me.CTextEdit6.Size = New System.Drawing.Size(94, 23)
        Me.CTextEdit6.TabIndex = 11
        Me.CTextEdit6.Tag = "IFM_PRE_LIST.CON_NAME"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Location = New System.Drawing.Point(710, 68)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(68, 17)
        Me.Label16.TabIndex = 98
        Me.Label16.Text = "分配办事处"
        '
        'grdPrice
        '
        Me.grdPrice.BizType = ""
        Me.grdPrice.CanExport = True
        Me.grdPrice.CanF1Copy = False
        Me.grdPrice.CanPrint = False
        Me.grdPrice.Location = New System.Drawing.Point(155, 119)
        Me.grdPrice.MainView = Me.GridView2
        Me.grdPrice.Name = "grdPrice"
        Me.grdPrice.QuickUpdateView = False
        Me.grdPrice.RowStyleField = ""
        Me.grdPrice.ShowOdd = False
        Me.grdPrice.ShowRowNumber = False
        Me.grdPrice.Size = New System.Drawing.Size(330, 121)
        Me.grdPrice.TabIndex = 95
        Me.grdPrice.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.grdPrice.Visible = False
        '
        'GridView2
        '
        Me.GridView2.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView2.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView2.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView2.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView2.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView2.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView2.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView2.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView2.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.GridView2.Appearance.Row.Options.UseFont = True
        Me.GridView2.Appearance.Row.Options.UseForeColor = True
        Me.GridView2.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView2.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn10, Me.GridColumn11, Me.GridColumn12})
        Me.GridView2.GridControl = Me.grdPrice
        Me.GridView2.GroupRowHeight = 28
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsPrint.AutoWidth = False
        Me.GridView2.OptionsView.ShowColumnHeaders = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
        Me.GridView2.RowHeight = 28
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.Caption = "日期"
        Me.GridColumn10.FieldName = "ORDER_DATE"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 0
        Me.GridColumn10.Width = 100
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.Caption = "车型"
        Me.GridColumn11.FieldName = "CAR_MODEL"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 1
        Me.GridColumn11.Width = 100
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.Caption = "运费"
        Me.GridColumn12.FieldName = "UNIT_RATE"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 2
        Me.GridColumn12.Width = 100
        '
        'CComboBoxEdit1
        '
        Me.CComboBoxEdit1.EnterMoveNextControl = True
        Me.CComboBoxEdit1.Location = New System.Drawing.Point(491, 8)
        Me.CComboBoxEdit1.Name = "CComboBoxEdit1"
        Me.CComboBoxEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CComboBoxEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CComboBoxEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CComboBoxEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CComboBoxEdit1.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.CComboBoxEdit1.Properties.Items.AddRange(New Object() {"自运", "卖板"})
        Me.CComboBoxEdit1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.CComboBoxEdit1.Size = New System.Drawing.Size(77, 23)
        Me.CComboBoxEdit1.TabIndex = 2
        Me.CComboBoxEdit1.Tag = "IFM_PRE_LIST.TRAN_TYPE"
        Me.CComboBoxEdit1.TypeCode = Nothing
        '
        'CButton7
        '
        Me.CButton7.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton7.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton7.Appearance.Options.UseBackColor = True
        Me.CButton7.Appearance.Options.UseBorderColor = True
        Me.CButton7.Appearance.Options.UseForeColor = True
        Me.CButton7.ButtonColor = TMS.GUI.Control.buttonColor.Blank
        Me.CButton7.ButtonStyle = CType(3, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CButton7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton7.Location = New System.Drawing.Point(365, 94)
        Me.CButton7.Name = "CButton7"
        Me.CButton7.Size = New System.Drawing.Size(120, 23)
        Me.CButton7.TabIndex = 96
        Me.CButton7.Text = "显示历史运价"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(847, 11)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(56, 17)
        Me.LinkLabel2.TabIndex = 94
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "复制本单"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(262, 10)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(20, 17)
        Me.LinkLabel1.TabIndex = 93
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "刷"
        '
        'CTextEdit5
        '
        Me.CTextEdit5.EnterMoveNextControl = True
        Me.CTextEdit5.Location = New System.Drawing.Point(579, 66)
        Me.CTextEdit5.Name = "CTextEdit5"
        Me.CTextEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit5.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit5.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit5.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit5.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CTextEdit5.Properties.NullValuePrompt = "承运司机"
        Me.CTextEdit5.Properties.NullValuePromptShowForEmptyValue = True
        Me.CTextEdit5.Size = New System.Drawing.Size(112, 23)
        Me.CTextEdit5.TabIndex = 10
        Me.CTextEdit5.Tag = "IFM_PRE_LIST.PRE_DRIVER"
        '
        'grdFen
        '
        Me.grdFen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdFen.BizType = ""
        Me.grdFen.CanExport = True
        Me.grdFen.CanF1Copy = False
        Me.grdFen.CanPrint = False
        Me.grdFen.Location = New System.Drawing.Point(895, 41)
        Me.grdFen.MainView = Me.GridView1
        Me.grdFen.Name = "grdFen"
        Me.grdFen.QuickUpdateView = True
        Me.grdFen.RowStyleField = ""
        Me.grdFen.ShowOdd = True
        Me.grdFen.ShowRowNumber = False
        Me.grdFen.Size = New System.Drawing.Size(308, 224)
        Me.grdFen.TabIndex = 73
        Me.grdFen.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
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
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn8, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn13, Me.GridColumn7, Me.GridColumn9, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn17})
        Me.GridView1.GridControl = Me.grdFen
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.IndicatorWidth = 20
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsCustomization.AllowQuickHideColumns = False
        Me.GridView1.OptionsCustomization.AllowSort = False
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 28
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn8, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "序号"
        Me.GridColumn8.FieldName = "SEQ_NO"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 0
        Me.GridColumn8.Width = 48
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "起点"
        Me.GridColumn4.FieldName = "POL"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 1
        Me.GridColumn4.Width = 77
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "终点"
        Me.GridColumn5.FieldName = "DEL"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 2
        Me.GridColumn5.Width = 77
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "承运方"
        Me.GridColumn6.FieldName = "PRE_GROUP_NAME"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 3
        Me.GridColumn6.Width = 77
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.Caption = "分包运费"
        Me.GridColumn13.FieldName = "UNIT_RATE_AP"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 4
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "司机"
        Me.GridColumn7.FieldName = "PRE_DRIVER"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 5
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.Caption = "车牌号"
        Me.GridColumn9.FieldName = "PRE_TRUCK_NO"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 6
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "客户名称"
        Me.GridColumn1.FieldName = "CUSTOMER"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 7
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "录入人"
        Me.GridColumn2.FieldName = "CREATE_BY"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 9
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "录入日期"
        Me.GridColumn3.FieldName = "CREATE_DATE"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 10
        '
        'GridColumn17
        '
        Me.GridColumn17.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn17.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn17.Caption = "运输要求"
        Me.GridColumn17.FieldName = "SP_REMARK"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 8
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(503, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 17)
        Me.Label15.TabIndex = 91
        Me.Label15.Text = "提车司机"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(503, 68)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 17)
        Me.Label10.TabIndex = 89
        Me.Label10.Text = "承运司机"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(672, 98)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 17)
        Me.Label2.TabIndex = 88
        Me.Label2.Text = "元"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(503, 98)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 17)
        Me.Label9.TabIndex = 87
        Me.Label9.Text = "下游运费"
        '
        'CTextEdit16
        '
        Me.CTextEdit16.EnterMoveNextControl = True
        Me.CTextEdit16.Location = New System.Drawing.Point(579, 95)
        Me.CTextEdit16.Name = "CTextEdit16"
        Me.CTextEdit16.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit16.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit16.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit16.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit16.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CTextEdit16.Size = New System.Drawing.Size(87, 23)
        Me.CTextEdit16.TabIndex = 14
        Me.CTextEdit16.Tag = "IFM_PRE_LIST.UNIT_RATE_AP"
        '
        'CDateEdit3
        '
        Me.CDateEdit3.EditValue = ""
        Me.CDateEdit3.EnterMoveNextControl = True
        Me.CDateEdit3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.CDateEdit3.Location = New System.Drawing.Point(99, 123)
        Me.CDateEdit3.Name = "CDateEdit3"
        Me.CDateEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CDateEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.CDateEdit3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CDateEdit3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CDateEdit3.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CDateEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.CDateEdit3.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.CDateEdit3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.CDateEdit3.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.CDateEdit3.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.CDateEdit3.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.CDateEdit3.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.CDateEdit3.Size = New System.Drawing.Size(120, 23)
        Me.CDateEdit3.TabIndex = 17
        Me.CDateEdit3.Tag = "IFM_PRE_LIST.PLAN_DATE"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(27, 126)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 17)
        Me.Label7.TabIndex = 84
        Me.Label7.Text = "提车日期"
        '
        'CButton2
        '
        Me.CButton2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.CButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.CButton2.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton2.Appearance.Options.UseBackColor = True
        Me.CButton2.Appearance.Options.UseBorderColor = True
        Me.CButton2.Appearance.Options.UseForeColor = True
        Me.CButton2.ButtonColor = TMS.GUI.Control.buttonColor.Purple
        Me.CButton2.ButtonStyle = CType(3, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton2.Location = New System.Drawing.Point(909, 9)
        Me.CButton2.Name = "CButton2"
        Me.CButton2.Size = New System.Drawing.Size(69, 23)
        Me.CButton2.TabIndex = 33
        Me.CButton2.Text = "快速分段"
        '
        'CButton4
        '
        Me.CButton4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.CButton4.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.CButton4.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton4.Appearance.Options.UseBackColor = True
        Me.CButton4.Appearance.Options.UseBorderColor = True
        Me.CButton4.Appearance.Options.UseForeColor = True
        Me.CButton4.ButtonColor = TMS.GUI.Control.buttonColor.Gray
        Me.CButton4.ButtonStyle = CType(3, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton4.Location = New System.Drawing.Point(1057, 9)
        Me.CButton4.Name = "CButton4"
        Me.CButton4.Size = New System.Drawing.Size(69, 23)
        Me.CButton4.TabIndex = 35
        Me.CButton4.Text = "删除分段"
        '
        'CButton1
        '
        Me.CButton1.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton1.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton1.Appearance.Options.UseBackColor = True
        Me.CButton1.Appearance.Options.UseBorderColor = True
        Me.CButton1.Appearance.Options.UseForeColor = True
        Me.CButton1.ButtonColor = TMS.GUI.Control.buttonColor.Blank
        Me.CButton1.ButtonStyle = CType(3, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton1.Location = New System.Drawing.Point(983, 9)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(69, 23)
        Me.CButton1.TabIndex = 34
        Me.CButton1.Text = "添加分段"
        '
        'edtDel
        '
        Me.edtDel.EnterMoveNextControl = True
        Me.edtDel.Location = New System.Drawing.Point(99, 65)
        Me.edtDel.Name = "edtDel"
        Me.edtDel.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtDel.Properties.Appearance.Options.UseForeColor = True
        Me.edtDel.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtDel.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtDel.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.edtDel.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.edtDel.Properties.NullValuePrompt = "目的地"
        Me.edtDel.Properties.NullValuePromptShowForEmptyValue = True
        Me.edtDel.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.edtDel.Size = New System.Drawing.Size(264, 23)
        Me.edtDel.TabIndex = 8
        Me.edtDel.Tag = "IFM_PRE_LIST.DEL"
        Me.edtDel.TypeCode = "TS_DEL"
        '
        'edtPol
        '
        Me.edtPol.EnterMoveNextControl = True
        Me.edtPol.Location = New System.Drawing.Point(99, 36)
        Me.edtPol.Name = "edtPol"
        Me.edtPol.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtPol.Properties.Appearance.Options.UseForeColor = True
        Me.edtPol.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtPol.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtPol.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.edtPol.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.edtPol.Properties.NullValuePrompt = "装车地"
        Me.edtPol.Properties.NullValuePromptShowForEmptyValue = True
        Me.edtPol.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.edtPol.Size = New System.Drawing.Size(264, 23)
        Me.edtPol.TabIndex = 4
        Me.edtPol.Tag = "IFM_PRE_LIST.POL"
        Me.edtPol.TypeCode = "TS_DEL"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.Location = New System.Drawing.Point(587, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 19)
        Me.Label6.TabIndex = 74
        Me.Label6.Text = "车架号"
        '
        'edtCustomer
        '
        Me.edtCustomer.EnterMoveNextControl = True
        Me.edtCustomer.Location = New System.Drawing.Point(99, 8)
        Me.edtCustomer.Name = "edtCustomer"
        Me.edtCustomer.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtCustomer.Properties.Appearance.Options.UseForeColor = True
        Me.edtCustomer.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtCustomer.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtCustomer.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.edtCustomer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.edtCustomer.Properties.NullValuePrompt = "客户名称"
        Me.edtCustomer.Properties.NullValuePromptShowForEmptyValue = True
        Me.edtCustomer.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.edtCustomer.Size = New System.Drawing.Size(160, 23)
        Me.edtCustomer.TabIndex = 0
        Me.edtCustomer.Tag = "IFM_PRE_LIST.CUSTOMER"
        Me.edtCustomer.TypeCode = "TS_CUSTOMER"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(23, 156)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 17)
        Me.Label3.TabIndex = 72
        Me.Label3.Text = "收款方式"
        '
        'CComboBoxEdit7
        '
        Me.CComboBoxEdit7.EnterMoveNextControl = True
        Me.CComboBoxEdit7.Location = New System.Drawing.Point(99, 153)
        Me.CComboBoxEdit7.Name = "CComboBoxEdit7"
        Me.CComboBoxEdit7.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CComboBoxEdit7.Properties.Appearance.Options.UseForeColor = True
        Me.CComboBoxEdit7.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CComboBoxEdit7.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CComboBoxEdit7.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CComboBoxEdit7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.CComboBoxEdit7.Properties.Items.AddRange(New Object() {"月结", "现结", "已收现金"})
        Me.CComboBoxEdit7.Size = New System.Drawing.Size(87, 23)
        Me.CComboBoxEdit7.TabIndex = 18
        Me.CComboBoxEdit7.Tag = "IFM_PRE_LIST.SK_TYPE"
        Me.CComboBoxEdit7.TypeCode = Nothing
        '
        'CDateEdit2
        '
        Me.CDateEdit2.EditValue = ""
        Me.CDateEdit2.EnterMoveNextControl = True
        Me.CDateEdit2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.CDateEdit2.Location = New System.Drawing.Point(784, 123)
        Me.CDateEdit2.Name = "CDateEdit2"
        Me.CDateEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CDateEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.CDateEdit2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CDateEdit2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CDateEdit2.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CDateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.CDateEdit2.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.CDateEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.CDateEdit2.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.CDateEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.CDateEdit2.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.CDateEdit2.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.CDateEdit2.Size = New System.Drawing.Size(95, 23)
        Me.CDateEdit2.TabIndex = 27
        Me.CDateEdit2.Tag = "IFM_PRE_LIST.ORDER_DATE"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(711, 126)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(56, 17)
        Me.Label31.TabIndex = 65
        Me.Label31.Text = "下单日期"
        '
        'CTextEdit15
        '
        Me.CTextEdit15.EnterMoveNextControl = True
        Me.CTextEdit15.Location = New System.Drawing.Point(579, 152)
        Me.CTextEdit15.Name = "CTextEdit15"
        Me.CTextEdit15.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit15.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit15.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit15.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit15.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CTextEdit15.Properties.ReadOnly = True
        Me.CTextEdit15.Size = New System.Drawing.Size(113, 23)
        Me.CTextEdit15.TabIndex = 28
        Me.CTextEdit15.Tag = "IFM_PRE_LIST.CREATE_BY"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(515, 155)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(44, 17)
        Me.Label29.TabIndex = 61
        Me.Label29.Text = "录单人"
        '
        'CDateEdit1
        '
        Me.CDateEdit1.EditValue = ""
        Me.CDateEdit1.EnterMoveNextControl = True
        Me.CDateEdit1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.CDateEdit1.Location = New System.Drawing.Point(784, 152)
        Me.CDateEdit1.Name = "CDateEdit1"
        Me.CDateEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CDateEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CDateEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CDateEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CDateEdit1.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CDateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, False, False, CType(2, DevExpress.XtraEditors.ImageLocation), Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.CDateEdit1.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.CDateEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.CDateEdit1.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.CDateEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.CDateEdit1.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.CDateEdit1.Properties.ReadOnly = True
        Me.CDateEdit1.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.CDateEdit1.Size = New System.Drawing.Size(95, 23)
        Me.CDateEdit1.TabIndex = 29
        Me.CDateEdit1.Tag = "IFM_PRE_LIST.CREATE_DATE"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(711, 155)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(56, 17)
        Me.Label28.TabIndex = 59
        Me.Label28.Text = "录单日期"
        '
        'CmruEdit5
        '
        Me.CmruEdit5.EnterMoveNextControl = True
        Me.CmruEdit5.Location = New System.Drawing.Point(579, 123)
        Me.CmruEdit5.Name = "CmruEdit5"
        Me.CmruEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CmruEdit5.Properties.Appearance.Options.UseForeColor = True
        Me.CmruEdit5.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CmruEdit5.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CmruEdit5.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CmruEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.CmruEdit5.Size = New System.Drawing.Size(113, 23)
        Me.CmruEdit5.TabIndex = 26
        Me.CmruEdit5.Tag = "IFM_PRE_LIST.SALES"
        Me.CmruEdit5.TypeCode = "TS_SALES"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(515, 126)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(44, 17)
        Me.Label27.TabIndex = 57
        Me.Label27.Text = "业务员"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label25.Location = New System.Drawing.Point(435, 185)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(20, 17)
        Me.Label25.TabIndex = 56
        Me.Label25.Text = "万"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label26.Location = New System.Drawing.Point(317, 185)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(32, 17)
        Me.Label26.TabIndex = 55
        Me.Label26.Text = "车值"
        '
        'CTextEdit14
        '
        Me.CTextEdit14.EnterMoveNextControl = True
        Me.CTextEdit14.Location = New System.Drawing.Point(365, 182)
        Me.CTextEdit14.Name = "CTextEdit14"
        Me.CTextEdit14.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit14.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit14.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit14.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit14.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CTextEdit14.Size = New System.Drawing.Size(64, 23)
        Me.CTextEdit14.TabIndex = 20
        Me.CTextEdit14.Tag = "IFM_PRE_LIST.CAR_PRICE"
        '
        'CTextEdit13
        '
        Me.CTextEdit13.EnterMoveNextControl = True
        Me.CTextEdit13.Location = New System.Drawing.Point(579, 211)
        Me.CTextEdit13.Name = "CTextEdit13"
        Me.CTextEdit13.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit13.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit13.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit13.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit13.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CTextEdit13.Size = New System.Drawing.Size(300, 23)
        Me.CTextEdit13.TabIndex = 31
        Me.CTextEdit13.Tag = "IFM_PRE_LIST.SP_REMARK"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Red
        Me.Label24.Location = New System.Drawing.Point(503, 214)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(56, 17)
        Me.Label24.TabIndex = 52
        Me.Label24.Text = "运输要求"
        '
        'CTextEdit12
        '
        Me.CTextEdit12.EnterMoveNextControl = True
        Me.CTextEdit12.Location = New System.Drawing.Point(236, 211)
        Me.CTextEdit12.Name = "CTextEdit12"
        Me.CTextEdit12.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit12.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit12.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit12.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit12.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CTextEdit12.Properties.NullValuePrompt = "其他费用备注"
        Me.CTextEdit12.Properties.NullValuePromptShowForEmptyValue = True
        Me.CTextEdit12.Size = New System.Drawing.Size(219, 23)
        Me.CTextEdit12.TabIndex = 22
        Me.CTextEdit12.Tag = "IFM_PRE_LIST.OTHER_REMARK"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label22.Location = New System.Drawing.Point(192, 214)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(20, 17)
        Me.Label22.TabIndex = 50
        Me.Label22.Text = "元"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Blue
        Me.Label23.Location = New System.Drawing.Point(23, 214)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(56, 17)
        Me.Label23.TabIndex = 49
        Me.Label23.Text = "其他费用"
        '
        'CTextEdit11
        '
        Me.CTextEdit11.EnterMoveNextControl = True
        Me.CTextEdit11.Location = New System.Drawing.Point(99, 211)
        Me.CTextEdit11.Name = "CTextEdit11"
        Me.CTextEdit11.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit11.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit11.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit11.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit11.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CTextEdit11.Size = New System.Drawing.Size(87, 23)
        Me.CTextEdit11.TabIndex = 21
        Me.CTextEdit11.Tag = "IFM_PRE_LIST.OTHER_AMOUNT"
        '
        'CComboBoxEdit6
        '
        Me.CComboBoxEdit6.EditValue = ""
        Me.CComboBoxEdit6.EnterMoveNextControl = True
        Me.CComboBoxEdit6.Location = New System.Drawing.Point(312, 240)
        Me.CComboBoxEdit6.Name = "CComboBoxEdit6"
        Me.CComboBoxEdit6.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CComboBoxEdit6.Properties.Appearance.Options.UseForeColor = True
        Me.CComboBoxEdit6.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CComboBoxEdit6.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CComboBoxEdit6.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CComboBoxEdit6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.CComboBoxEdit6.Size = New System.Drawing.Size(143, 23)
        Me.CComboBoxEdit6.TabIndex = 25
        Me.CComboBoxEdit6.Tag = "IFM_PRE_LIST.KP_TYPE"
        Me.CComboBoxEdit6.TypeCode = "20001"
        '
        'CComboBoxEdit5
        '
        Me.CComboBoxEdit5.EditValue = ""
        Me.CComboBoxEdit5.EnterMoveNextControl = True
        Me.CComboBoxEdit5.Location = New System.Drawing.Point(236, 240)
        Me.CComboBoxEdit5.Name = "CComboBoxEdit5"
        Me.CComboBoxEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CComboBoxEdit5.Properties.Appearance.Options.UseForeColor = True
        Me.CComboBoxEdit5.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CComboBoxEdit5.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CComboBoxEdit5.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CComboBoxEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.CComboBoxEdit5.Size = New System.Drawing.Size(70, 23)
        Me.CComboBoxEdit5.TabIndex = 24
        Me.CComboBoxEdit5.Tag = "IFM_PRE_LIST.KP_RATE"
        Me.CComboBoxEdit5.TypeCode = "20002"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label21.Location = New System.Drawing.Point(189, 243)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(32, 17)
        Me.Label21.TabIndex = 45
        Me.Label21.Text = "税点"
        '
        'CTextEdit10
        '
        Me.CTextEdit10.EditValue = ""
        Me.CTextEdit10.EnterMoveNextControl = True
        Me.CTextEdit10.Location = New System.Drawing.Point(579, 240)
        Me.CTextEdit10.Name = "CTextEdit10"
        Me.CTextEdit10.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit10.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit10.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit10.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit10.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CTextEdit10.Properties.NullValuePrompt = "交车司机"
        Me.CTextEdit10.Size = New System.Drawing.Size(300, 23)
        Me.CTextEdit10.TabIndex = 32
        Me.CTextEdit10.Tag = "IFM_PRE_LIST.JC_REMARK"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.Red
        Me.Label20.Location = New System.Drawing.Point(503, 243)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 17)
        Me.Label20.TabIndex = 43
        Me.Label20.Text = "交车司机"
        '
        'CComboBoxEdit4
        '
        Me.CComboBoxEdit4.EditValue = ""
        Me.CComboBoxEdit4.EnterMoveNextControl = True
        Me.CComboBoxEdit4.Location = New System.Drawing.Point(99, 240)
        Me.CComboBoxEdit4.Name = "CComboBoxEdit4"
        Me.CComboBoxEdit4.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CComboBoxEdit4.Properties.Appearance.Options.UseForeColor = True
        Me.CComboBoxEdit4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CComboBoxEdit4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CComboBoxEdit4.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CComboBoxEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.CComboBoxEdit4.Properties.Items.AddRange(New Object() {"开票", "不开票"})
        Me.CComboBoxEdit4.Size = New System.Drawing.Size(87, 23)
        Me.CComboBoxEdit4.TabIndex = 23
        Me.CComboBoxEdit4.Tag = "IFM_PRE_LIST.B_KP"
        Me.CComboBoxEdit4.TypeCode = ""
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label19.Location = New System.Drawing.Point(47, 243)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(32, 17)
        Me.Label19.TabIndex = 41
        Me.Label19.Text = "开票"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label17.Location = New System.Drawing.Point(671, 185)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 17)
        Me.Label17.TabIndex = 40
        Me.Label17.Text = "把"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(527, 185)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(32, 17)
        Me.Label18.TabIndex = 39
        Me.Label18.Text = "钥匙"
        '
        'CTextEdit9
        '
        Me.CTextEdit9.EditValue = ""
        Me.CTextEdit9.EnterMoveNextControl = True
        Me.CTextEdit9.Location = New System.Drawing.Point(579, 182)
        Me.CTextEdit9.Name = "CTextEdit9"
        Me.CTextEdit9.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit9.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit9.Properties.Appearance.Options.UseTextOptions = True
        Me.CTextEdit9.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.CTextEdit9.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit9.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit9.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CTextEdit9.Size = New System.Drawing.Size(86, 23)
        Me.CTextEdit9.TabIndex = 30
        Me.CTextEdit9.Tag = "IFM_PRE_LIST.KEYS"
        '
        'CComboBoxEdit3
        '
        Me.CComboBoxEdit3.EnterMoveNextControl = True
        Me.CComboBoxEdit3.Location = New System.Drawing.Point(236, 94)
        Me.CComboBoxEdit3.Name = "CComboBoxEdit3"
        Me.CComboBoxEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CComboBoxEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.CComboBoxEdit3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CComboBoxEdit3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CComboBoxEdit3.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CComboBoxEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.CComboBoxEdit3.Properties.Items.AddRange(New Object() {"含税", "不含税"})
        Me.CComboBoxEdit3.Properties.NullValuePrompt = "是否含税"
        Me.CComboBoxEdit3.Properties.NullValuePromptShowForEmptyValue = True
        Me.CComboBoxEdit3.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.CComboBoxEdit3.Size = New System.Drawing.Size(113, 23)
        Me.CComboBoxEdit3.TabIndex = 13
        Me.CComboBoxEdit3.Tag = "IFM_PRE_LIST.B_HS"
        Me.CComboBoxEdit3.TypeCode = Nothing
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label14.Location = New System.Drawing.Point(192, 185)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(20, 17)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "元"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label13.Location = New System.Drawing.Point(192, 97)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(20, 17)
        Me.Label13.TabIndex = 30
        Me.Label13.Text = "元"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Blue
        Me.Label12.Location = New System.Drawing.Point(35, 185)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 17)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "保险费"
        '
        'CTextEdit8
        '
        Me.CTextEdit8.EnterMoveNextControl = True
        Me.CTextEdit8.Location = New System.Drawing.Point(99, 182)
        Me.CTextEdit8.Name = "CTextEdit8"
        Me.CTextEdit8.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit8.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit8.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit8.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit8.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CTextEdit8.Size = New System.Drawing.Size(87, 23)
        Me.CTextEdit8.TabIndex = 19
        Me.CTextEdit8.Tag = "IFM_PRE_LIST.BX_AMOUNT"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(21, 97)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 17)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "上游运费"
        '
        'CTextEdit7
        '
        Me.CTextEdit7.EnterMoveNextControl = True
        Me.CTextEdit7.Location = New System.Drawing.Point(99, 94)
        Me.CTextEdit7.Name = "CTextEdit7"
        Me.CTextEdit7.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit7.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit7.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit7.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit7.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CTextEdit7.Size = New System.Drawing.Size(87, 23)
        Me.CTextEdit7.TabIndex = 12
        Me.CTextEdit7.Tag = "IFM_PRE_LIST.UNIT_RATE"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.Location = New System.Drawing.Point(293, 11)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 17)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "品牌车型"
        '
        'CTextEdit4
        '
        Me.CTextEdit4.EnterMoveNextControl = True
        Me.CTextEdit4.Location = New System.Drawing.Point(644, 8)
        Me.CTextEdit4.Name = "CTextEdit4"
        Me.CTextEdit4.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit4.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit4.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CTextEdit4.Properties.NullValuePrompt = "车架号/二手车车牌号"
        Me.CTextEdit4.Properties.NullValuePromptShowForEmptyValue = True
        Me.CTextEdit4.Size = New System.Drawing.Size(134, 23)
        Me.CTextEdit4.TabIndex = 3
        Me.CTextEdit4.Tag = "IFM_PRE_LIST.VIN"
        '
        'CTextEdit17
        '
        Me.CTextEdit17.EnterMoveNextControl = True
        Me.CTextEdit17.Location = New System.Drawing.Point(579, 37)
        Me.CTextEdit17.Name = "CTextEdit17"
        Me.CTextEdit17.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit17.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit17.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit17.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit17.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CTextEdit17.Properties.NullValuePrompt = "提车司机"
        Me.CTextEdit17.Properties.NullValuePromptShowForEmptyValue = True
        Me.CTextEdit17.Size = New System.Drawing.Size(112, 23)
        Me.CTextEdit17.TabIndex = 6
        Me.CTextEdit17.Tag = "IFM_PRE_LIST.DB_DRIVER"
        '
        'CTextEdit3
        '
        Me.CTextEdit3.EnterMoveNextControl = True
        Me.CTextEdit3.Location = New System.Drawing.Point(365, 65)
        Me.CTextEdit3.Name = "CTextEdit3"
        Me.CTextEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit3.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CTextEdit3.Properties.NullValuePrompt = "目的地城市"
        Me.CTextEdit3.Properties.NullValuePromptShowForEmptyValue = True
        Me.CTextEdit3.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit3.TabIndex = 9
        Me.CTextEdit3.Tag = "IFM_PRE_LIST.TO_CITY"
        '
        'CTextEdit2
        '
        Me.CTextEdit2.EnterMoveNextControl = True
        Me.CTextEdit2.Location = New System.Drawing.Point(365, 36)
        Me.CTextEdit2.Name = "CTextEdit2"
        Me.CTextEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit2.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CTextEdit2.Properties.NullValuePrompt = "装车地城市"
        Me.CTextEdit2.Properties.NullValuePromptShowForEmptyValue = True
        Me.CTextEdit2.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit2.TabIndex = 5
        Me.CTextEdit2.Tag = "IFM_PRE_LIST.FROM_CITY"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(35, 69)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 17)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "目的地"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(35, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 17)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "装车地"
        '
        'CTextEdit1
        '
        Me.CTextEdit1.EnterMoveNextControl = True
        Me.CTextEdit1.Location = New System.Drawing.Point(365, 8)
        Me.CTextEdit1.Name = "CTextEdit1"
        Me.CTextEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit1.Properties.BorderStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CTextEdit1.Properties.NullValuePrompt = "车型"
        Me.CTextEdit1.Properties.NullValuePromptShowForEmptyValue = True
        Me.CTextEdit1.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit1.TabIndex = 1
        Me.CTextEdit1.Tag = "IFM_PRE_LIST.CAR_MODEL"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 17)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "客户名称"
        '
        'CButton3
        '
        Me.CButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CButton3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.CButton3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.CButton3.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton3.Appearance.Options.UseBackColor = True
        Me.CButton3.Appearance.Options.UseBorderColor = True
        Me.CButton3.Appearance.Options.UseForeColor = True
        Me.CButton3.ButtonColor = TMS.GUI.Control.buttonColor.Gray
        Me.CButton3.ButtonStyle = CType(3, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton3.Location = New System.Drawing.Point(1129, 30)
        Me.CButton3.Name = "CButton3"
        Me.CButton3.Size = New System.Drawing.Size(79, 27)
        Me.CButton3.TabIndex = 90
        Me.CButton3.Text = "删除"
        '
        'CButton9
        '
        Me.CButton9.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton9.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton9.Appearance.Options.UseBackColor = True
        Me.CButton9.Appearance.Options.UseBorderColor = True
        Me.CButton9.Appearance.Options.UseForeColor = True
        Me.CButton9.ButtonColor = TMS.GUI.Control.buttonColor.Blank
        Me.CButton9.ButtonStyle = CType(3, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CButton9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton9.Location = New System.Drawing.Point(112, 24)
        Me.CButton9.Name = "CButton9"
        Me.CButton9.Size = New System.Drawing.Size(89, 33)
        Me.CButton9.TabIndex = 91
        Me.CButton9.Text = "导入Excel"
        '
        'CButton8
        '
        Me.CButton8.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton8.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton8.Appearance.Options.UseBackColor = True
        Me.CButton8.Appearance.Options.UseBorderColor = True
        Me.CButton8.Appearance.Options.UseForeColor = True
        Me.CButton8.ButtonColor = TMS.GUI.Control.buttonColor.Blank
        Me.CButton8.ButtonStyle = CType(3, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CButton8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton8.Location = New System.Drawing.Point(489, 24)
        Me.CButton8.Name = "CButton8"
        Me.CButton8.Size = New System.Drawing.Size(103, 33)
        Me.CButton8.TabIndex = 93
        Me.CButton8.Text = "下载导入模板"
        '
        'CSaveButton1
        '
        Me.CSaveButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.CSaveButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.CSaveButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSaveButton1.Appearance.Options.UseBackColor = True
        Me.CSaveButton1.Appearance.Options.UseBorderColor = True
        Me.CSaveButton1.Appearance.Options.UseForeColor = True
        Me.CSaveButton1.ButtonColor = TMS.GUI.Control.buttonColor.Blue
        Me.CSaveButton1.ButtonStyle = CType(3, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CSaveButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSaveButton1.Location = New System.Drawing.Point(393, 24)
        Me.CSaveButton1.Name = "CSaveButton1"
        Me.CSaveButton1.Size = New System.Drawing.Size(88, 33)
        Me.CSaveButton1.TabIndex = 1
        Me.CSaveButton1.Text = "保存(&S)"
        '
        'grdList
        '
        Me.grdList.AllowDrop = True
        Me.grdList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdList.BizType = "散车订单管理"
        Me.grdList.CanExport = True
        Me.grdList.CanF1Copy = False
        Me.grdList.CanPrint = False
        Me.grdList.Location = New System.Drawing.Point(181, 3)
        Me.grdList.MainView = Me.grvList
        Me.grdList.Name = "grdList"
        Me.grdList.QuickUpdateView = False
        Me.grdList.RowStyleField = ""
        Me.grdList.ShowOdd = True
        Me.grdList.ShowRowNumber = True
        Me.grdList.Size = New System.Drawing.Size(1027, 303)
        Me.grdList.TabIndex = 94
        Me.grdList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvList})
        '
        'grvList
        '
        Me.grvList.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvList.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grvList.Appearance.FocusedRow.Options.UseBackColor = True
        Me.grvList.Appearance.FocusedRow.Options.UseFont = True
        Me.grvList.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvList.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.grvList.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvList.Appearance.OddRow.Options.UseBackColor = True
        Me.grvList.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grvList.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.grvList.Appearance.Row.Options.UseFont = True
        Me.grvList.Appearance.Row.Options.UseForeColor = True
        Me.grvList.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvList.Appearance.SelectedRow.Options.UseBackColor = True
        Me.grvList.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.grvList.GridControl = Me.grdList
        Me.grvList.GroupRowHeight = 28
        Me.grvList.IndicatorWidth = 40
        Me.grvList.Name = "grvList"
        Me.grvList.OptionsBehavior.CopyToClipboardWithColumnHeaders = False
        Me.grvList.OptionsBehavior.ImmediateUpdateRowPosition = False
        Me.grvList.OptionsNavigation.AutoFocusNewRow = True
        Me.grvList.OptionsPrint.AutoWidth = False
        Me.grvList.OptionsSelection.MultiSelect = True
        Me.grvList.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.grvList.OptionsView.EnableAppearanceOddRow = True
        Me.grvList.OptionsView.ShowGroupPanel = False
        Me.grvList.RowHeight = 28
        '
        'CButton10
        '
        Me.CButton10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CButton10.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton10.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton10.Appearance.Options.UseBackColor = True
        Me.CButton10.Appearance.Options.UseBorderColor = True
        Me.CButton10.Appearance.Options.UseForeColor = True
        Me.CButton10.ButtonColor = TMS.GUI.Control.buttonColor.Blank
        Me.CButton10.ButtonStyle = CType(3, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CButton10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton10.Location = New System.Drawing.Point(1034, 30)
        Me.CButton10.Name = "CButton10"
        Me.CButton10.Size = New System.Drawing.Size(89, 27)
        Me.CButton10.TabIndex = 92
        Me.CButton10.Text = "取消完结"
        '
        'CButton5
        '
        Me.CButton5.Appearance.BackColor = System.Drawing.Color.Gold
        Me.CButton5.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.CButton5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton5.Appearance.Options.UseBackColor = True
        Me.CButton5.Appearance.Options.UseBorderColor = True
        Me.CButton5.Appearance.Options.UseForeColor = True
        Me.CButton5.ButtonColor = TMS.GUI.Control.buttonColor.Yellow
        Me.CButton5.ButtonStyle = CType(3, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton5.Location = New System.Drawing.Point(207, 24)
        Me.CButton5.Name = "CButton5"
        Me.CButton5.Size = New System.Drawing.Size(86, 33)
        Me.CButton5.TabIndex = 89
        Me.CButton5.Text = "运输完结"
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
        'CButton6
        '
        Me.CButton6.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton6.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton6.Appearance.Options.UseBackColor = True
        Me.CButton6.Appearance.Options.UseBorderColor = True
        Me.CButton6.Appearance.Options.UseForeColor = True
        Me.CButton6.ButtonColor = TMS.GUI.Control.buttonColor.Blank
        Me.CButton6.ButtonStyle = CType(3, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton6.Location = New System.Drawing.Point(298, 24)
        Me.CButton6.Name = "CButton6"
        Me.CButton6.Size = New System.Drawing.Size(89, 33)
        Me.CButton6.TabIndex = 95
        Me.CButton6.Text = "补充导入"
        '
        'CButton11
        '
        Me.CButton11.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.CButton11.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.CButton11.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton11.Appearance.Options.UseBackColor = True
        Me.CButton11.Appearance.Options.UseBorderColor = True
        Me.CButton11.Appearance.Options.UseForeColor = True
        Me.CButton11.ButtonColor = TMS.GUI.Control.buttonColor.Purple
        Me.CButton11.ButtonStyle = CType(3, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.CButton11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton11.Location = New System.Drawing.Point(603, 24)
        Me.CButton11.Name = "CButton11"
        Me.CButton11.Size = New System.Drawing.Size(88, 33)
        Me.CButton11.TabIndex = 96
        Me.CButton11.Text = "录入在途"
        '
        'grdNum
        '
        Me.grdNum.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grdNum.BizType = ""
        Me.grdNum.CanExport = True
        Me.grdNum.CanF1Copy = False
        Me.grdNum.CanPrint = False
        Me.grdNum.Location = New System.Drawing.Point(3, 35)
        Me.grdNum.MainView = Me.GridView3
        Me.grdNum.Name = "grdNum"
        Me.grdNum.QuickUpdateView = False
        Me.grdNum.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemDateEdit1})
        Me.grdNum.RowStyleField = ""
        Me.grdNum.ShowOdd = True
        Me.grdNum.ShowRowNumber = False
        Me.grdNum.Size = New System.Drawing.Size(172, 271)
        Me.grdNum.TabIndex = 97
        Me.grdNum.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView3.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView3.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView3.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView3.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView3.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView3.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView3.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView3.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView3.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.GridView3.Appearance.Row.Options.UseFont = True
        Me.GridView3.Appearance.Row.Options.UseForeColor = True
        Me.GridView3.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView3.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn14, Me.GridColumn15, Me.GridColumn16})
        Me.GridView3.GridControl = Me.grdNum
        Me.GridView3.GroupRowHeight = 28
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsBehavior.Editable = False
        Me.GridView3.OptionsPrint.AutoWidth = False
        Me.GridView3.OptionsView.EnableAppearanceOddRow = True
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.RowHeight = 28
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.Caption = "日期"
        Me.GridColumn14.FieldName = "CREATE_DATE"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 0
        Me.GridColumn14.Width = 59
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.Caption = "台数"
        Me.GridColumn15.FieldName = "CAR_NUM"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 1
        Me.GridColumn15.Width = 42
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn16.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn16.Caption = "未完"
        Me.GridColumn16.FieldName = "WWJ"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 2
        Me.GridColumn16.Width = 45
        '
        'RepositoryItemDateEdit1
        '
        Me.RepositoryItemDateEdit1.AutoHeight = False
        Me.RepositoryItemDateEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.RepositoryItemDateEdit1.DisplayFormat.FormatString = "MM/dd"
        Me.RepositoryItemDateEdit1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RepositoryItemDateEdit1.EditFormat.FormatString = "MM/dd"
        Me.RepositoryItemDateEdit1.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.RepositoryItemDateEdit1.Mask.EditMask = "MM/dd"
        Me.RepositoryItemDateEdit1.Name = "RepositoryItemDateEdit1"
        Me.RepositoryItemDateEdit1.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(26, 10)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(56, 17)
        Me.LinkLabel3.TabIndex = 98
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "刷新台数"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 68)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.grdList)
        Me.SplitContainer1.Panel1.Controls.Add(Me.LinkLabel3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.grdNum)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1219, 601)
        Me.SplitContainer1.SplitterDistance = 309
        Me.SplitContainer1.SplitterWidth = 10
        Me.SplitContainer1.TabIndex = 99
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.grdPrice)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.LinkLabel4)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.CButtonEdit1)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.CTextEdit6)
        Me.Panel1.Controls.Add(Me.CTextEdit14)
        Me.Panel1.Controls.Add(Me.CTextEdit1)
        Me.Panel1.Controls.Add(Me.CmruEdit5)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.CTextEdit13)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.CDateEdit1)
        Me.Panel1.Controls.Add(Me.CComboBoxEdit1)
        Me.Panel1.Controls.Add(Me.CTextEdit12)
        Me.Panel1.Controls.Add(Me.CTextEdit2)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.CButton7)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.CTextEdit3)
        Me.Panel1.Controls.Add(Me.CTextEdit15)
        Me.Panel1.Controls.Add(Me.LinkLabel2)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.CTextEdit17)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.LinkLabel1)
        Me.Panel1.Controls.Add(Me.CTextEdit11)
        Me.Panel1.Controls.Add(Me.CTextEdit4)
        Me.Panel1.Controls.Add(Me.CDateEdit2)
        Me.Panel1.Controls.Add(Me.CTextEdit5)
        Me.Panel1.Controls.Add(Me.CComboBoxEdit6)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.CComboBoxEdit7)
        Me.Panel1.Controls.Add(Me.grdFen)
        Me.Panel1.Controls.Add(Me.CComboBoxEdit5)
        Me.Panel1.Controls.Add(Me.CTextEdit7)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.edtCustomer)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.CTextEdit10)
        Me.Panel1.Controls.Add(Me.CTextEdit8)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.edtPol)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.CComboBoxEdit4)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.edtDel)
        Me.Panel1.Controls.Add(Me.CTextEdit16)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.CButton1)
        Me.Panel1.Controls.Add(Me.CDateEdit3)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.CComboBoxEdit3)
        Me.Panel1.Controls.Add(Me.CButton4)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.CTextEdit9)
        Me.Panel1.Controls.Add(Me.CButton2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1219, 282)
        Me.Panel1.TabIndex = 101
        '
        'btnCopy
        '
        Me.btnCopy.Appearance.BackColor = System.Drawing.Color.White
        Me.btnCopy.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnCopy.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCopy.Appearance.Options.UseBackColor = True
        Me.btnCopy.Appearance.Options.UseBorderColor = True
        Me.btnCopy.Appearance.Options.UseForeColor = True
        Me.btnCopy.ButtonColor = TMS.GUI.Control.buttonColor.Blank
        Me.btnCopy.ButtonStyle = CType(3, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.btnCopy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCopy.Location = New System.Drawing.Point(697, 24)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(103, 33)
        Me.btnCopy.TabIndex = 100
        Me.btnCopy.Text = "复制到剪贴板"
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Location = New System.Drawing.Point(807, 37)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(56, 17)
        Me.LinkLabel5.TabIndex = 101
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "加载备份"
        '
        'ucSan
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.CAddButton1)
        Me.Controls.Add(Me.CButton3)
        Me.Controls.Add(Me.CButton9)
        Me.Controls.Add(Me.CButton10)
        Me.Controls.Add(Me.CButton5)
        Me.Name = "ucSan"
        Me.Size = New System.Drawing.Size(1225, 669)
        Me.Controls.SetChildIndex(Me.pnl, 0)
        Me.Controls.SetChildIndex(Me.CButton5, 0)
        Me.Controls.SetChildIndex(Me.CButton10, 0)
        Me.Controls.SetChildIndex(Me.CButton9, 0)
        Me.Controls.SetChildIndex(Me.CButton3, 0)
        Me.Controls.SetChildIndex(Me.CAddButton1, 0)
        Me.pnl.ResumeLayout(False)
        Me.pnl.PerformLayout()
        CType(Me.CButtonEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdFen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDateEdit3.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDateEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtPol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCustomer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CComboBoxEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CmruEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CComboBoxEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CComboBoxEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CComboBoxEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CComboBoxEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemDateEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
