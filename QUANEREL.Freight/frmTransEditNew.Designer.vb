Partial Class frmTransEditNew
    Inherits TMS.GUI.Control.CBaseForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.Label1 = New DevExpress.XtraEditors.LabelControl()
        Me.edtNo = New TMS.GUI.Control.CTextEdit()
        Me.edtTruck = New TMS.GUI.Control.CTextEdit()
        Me.CSaveButton1 = New TMS.GUI.Control.CSaveButton()
        Me.Label10 = New DevExpress.XtraEditors.LabelControl()
        Me.edtStatus = New TMS.GUI.Control.CTextEdit()
        Me.Label13 = New DevExpress.XtraEditors.LabelControl()
        Me.edtRemark = New TMS.GUI.Control.CTextEdit()
        Me.Label16 = New DevExpress.XtraEditors.LabelControl()
        Me.edt2 = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.btnClose = New TMS.GUI.Control.CCloseButton()
        Me.grdCar = New TMS.GUI.Control.CGridControl(Me.components)
        Me.grvCar = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.btnPrint = New TMS.GUI.Control.CPrintButton()
        Me.grdTrans = New TMS.GUI.Control.CGridControl(Me.components)
        Me.grvTrans = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.edtJobtype = New TMS.GUI.Control.CComboBoxEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.CTextEdit1 = New TMS.GUI.Control.CTextEdit()
        Me.CButton2 = New TMS.GUI.Control.CButton()
        Me.CButton1 = New TMS.GUI.Control.CButton()
        Me.btnSendAll = New TMS.GUI.Control.CButton()
        Me.edtTRANS_DATE = New TMS.GUI.Control.CDateTimeEdit(Me.components)
        Me.edtGROUP_NAME = New TMS.GUI.Control.CComboBoxEdit()
        Me.CTextEdit3 = New TMS.GUI.Control.CTextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel16 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.CButton4 = New TMS.GUI.Control.CButton()
        Me.grdZhuan = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LinkLabel19 = New System.Windows.Forms.LinkLabel()
        Me.CCheckEdit1 = New TMS.GUI.Control.CCheckEdit()
        Me.chkAppSend = New TMS.GUI.Control.CCheckEdit()
        Me.lblApp = New DevExpress.XtraEditors.LabelControl()
        Me.Label3 = New DevExpress.XtraEditors.LabelControl()
        Me.edtTihuoRemark = New TMS.GUI.Control.CTextEdit()
        Me.Label4 = New DevExpress.XtraEditors.LabelControl()
        Me.edtDriver = New TMS.GUI.Control.CTextEdit()
        Me.edtTruck_seq = New TMS.GUI.Control.CTextEdit()
        Me.Label5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.CTextEdit19 = New TMS.GUI.Control.CTextEdit()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel()
        Me.CGridControl1 = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel13 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel14 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel15 = New System.Windows.Forms.LinkLabel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.CButton3 = New TMS.GUI.Control.CButton()
        CType(Me.edtNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTruck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edt2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edt2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdCar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvCar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdTrans, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvTrans, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.edtJobtype.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTRANS_DATE.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTRANS_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtGROUP_NAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.grdZhuan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAppSend.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTihuoRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDriver.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTruck_seq.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit19.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.CGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(27, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "派车单号"
        '
        'edtNo
        '
        Me.edtNo.EnterMoveNextControl = True
        Me.edtNo.Location = New System.Drawing.Point(90, 10)
        Me.edtNo.Name = "edtNo"
        Me.edtNo.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtNo.Properties.Appearance.Options.UseForeColor = True
        Me.edtNo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtNo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtNo.Size = New System.Drawing.Size(100, 23)
        Me.edtNo.TabIndex = 0
        Me.edtNo.Tag = "IFM_JOB_TRANS.TRANS_NO"
        '
        'edtTruck
        '
        Me.edtTruck.EditValue = "车牌号"
        Me.edtTruck.EnterMoveNextControl = True
        Me.edtTruck.Location = New System.Drawing.Point(382, 36)
        Me.edtTruck.Name = "edtTruck"
        Me.edtTruck.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.edtTruck.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtTruck.Properties.Appearance.Options.UseBackColor = True
        Me.edtTruck.Properties.Appearance.Options.UseForeColor = True
        Me.edtTruck.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtTruck.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtTruck.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtTruck.Properties.ReadOnly = True
        Me.edtTruck.Size = New System.Drawing.Size(105, 23)
        Me.edtTruck.TabIndex = 17
        Me.edtTruck.Tag = "IFM_JOB_TRANS.TRUCK_NO"
        '
        'CSaveButton1
        '
        Me.CSaveButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CSaveButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.CSaveButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.CSaveButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSaveButton1.Appearance.Options.UseBackColor = True
        Me.CSaveButton1.Appearance.Options.UseBorderColor = True
        Me.CSaveButton1.Appearance.Options.UseForeColor = True
        Me.CSaveButton1.ButtonColor = TMS.GUI.Control.buttonColor.teal
        Me.CSaveButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CSaveButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSaveButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.CSaveButton1.Location = New System.Drawing.Point(649, 599)
        Me.CSaveButton1.Name = "CSaveButton1"
        Me.CSaveButton1.Size = New System.Drawing.Size(80, 30)
        Me.CSaveButton1.TabIndex = 11
        Me.CSaveButton1.Text = "保存(&S)"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(510, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 14)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "运输日期"
        '
        'edtStatus
        '
        Me.edtStatus.EnterMoveNextControl = True
        Me.edtStatus.Location = New System.Drawing.Point(579, 63)
        Me.edtStatus.Name = "edtStatus"
        Me.edtStatus.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtStatus.Properties.Appearance.Options.UseForeColor = True
        Me.edtStatus.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtStatus.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtStatus.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtStatus.Properties.ReadOnly = True
        Me.edtStatus.Size = New System.Drawing.Size(122, 23)
        Me.edtStatus.TabIndex = 15
        Me.edtStatus.Tag = "IFM_JOB_TRANS.STATUS"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(510, 92)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 14)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "制单日期"
        '
        'edtRemark
        '
        Me.edtRemark.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtRemark.EnterMoveNextControl = True
        Me.edtRemark.Location = New System.Drawing.Point(570, 569)
        Me.edtRemark.Name = "edtRemark"
        Me.edtRemark.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtRemark.Properties.Appearance.Options.UseForeColor = True
        Me.edtRemark.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtRemark.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtRemark.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtRemark.Size = New System.Drawing.Size(331, 23)
        Me.edtRemark.TabIndex = 10
        Me.edtRemark.Tag = "IFM_JOB_TRANS.REMARK"
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label16.Location = New System.Drawing.Point(531, 572)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(24, 14)
        Me.Label16.TabIndex = 27
        Me.Label16.Text = "备注"
        '
        'edt2
        '
        Me.edt2.EditValue = Nothing
        Me.edt2.EnterMoveNextControl = True
        Me.edt2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.edt2.Location = New System.Drawing.Point(579, 89)
        Me.edt2.Name = "edt2"
        Me.edt2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edt2.Properties.Appearance.Options.UseForeColor = True
        Me.edt2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edt2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edt2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edt2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.edt2.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.edt2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edt2.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.edt2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edt2.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.edt2.Properties.ReadOnly = True
        Me.edt2.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edt2.Size = New System.Drawing.Size(122, 23)
        Me.edt2.TabIndex = 29
        Me.edt2.Tag = "IFM_JOB_TRANS.CREATE_DATE"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnClose.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnClose.Appearance.Options.UseBackColor = True
        Me.btnClose.Appearance.Options.UseBorderColor = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.ButtonColor = TMS.GUI.Control.buttonColor.gray
        Me.btnClose.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnClose.Location = New System.Drawing.Point(821, 599)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(80, 30)
        Me.btnClose.TabIndex = 33
        Me.btnClose.Text = "关闭(&C)"
        '
        'grdCar
        '
        Me.grdCar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdCar.BizType = "派车单小车明细"
        Me.grdCar.CanExport = True
        Me.grdCar.CanF1Copy = False
        Me.grdCar.CanPrint = False
        Me.grdCar.Location = New System.Drawing.Point(3, 58)
        Me.grdCar.MainView = Me.grvCar
        Me.grdCar.Name = "grdCar"
        Me.grdCar.QuickUpdateView = False
        Me.grdCar.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBox1})
        Me.grdCar.RowStyleField = ""
        Me.grdCar.ShowOdd = True
        Me.grdCar.ShowRowNumber = True
        Me.grdCar.Size = New System.Drawing.Size(881, 340)
        Me.grdCar.TabIndex = 43
        Me.grdCar.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvCar})
        '
        'grvCar
        '
        Me.grvCar.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvCar.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grvCar.Appearance.FocusedRow.Options.UseBackColor = True
        Me.grvCar.Appearance.FocusedRow.Options.UseFont = True
        Me.grvCar.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvCar.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.grvCar.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvCar.Appearance.OddRow.Options.UseBackColor = True
        Me.grvCar.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grvCar.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.grvCar.Appearance.Row.Options.UseFont = True
        Me.grvCar.Appearance.Row.Options.UseForeColor = True
        Me.grvCar.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvCar.Appearance.SelectedRow.Options.UseBackColor = True
        Me.grvCar.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.grvCar.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn14, Me.GridColumn15, Me.GridColumn12, Me.GridColumn11, Me.GridColumn1, Me.GridColumn2, Me.GridColumn6, Me.GridColumn4})
        Me.grvCar.GridControl = Me.grdCar
        Me.grvCar.GroupRowHeight = 28
        Me.grvCar.IndicatorWidth = 35
        Me.grvCar.Name = "grvCar"
        Me.grvCar.OptionsPrint.AutoWidth = False
        Me.grvCar.OptionsSelection.MultiSelect = True
        Me.grvCar.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.grvCar.OptionsView.EnableAppearanceOddRow = True
        Me.grvCar.OptionsView.ShowGroupPanel = False
        Me.grvCar.RowHeight = 28
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.Caption = "客户名称"
        Me.GridColumn14.FieldName = "CUSTOMER"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 0
        Me.GridColumn14.Width = 103
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.Caption = "品牌"
        Me.GridColumn15.FieldName = "BRAND"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 1
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.Caption = "装车地"
        Me.GridColumn12.FieldName = "POL"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 2
        Me.GridColumn12.Width = 101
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
        Me.GridColumn11.VisibleIndex = 4
        Me.GridColumn11.Width = 121
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "VIN"
        Me.GridColumn1.FieldName = "VIN"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 5
        Me.GridColumn1.Width = 162
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "经销店"
        Me.GridColumn2.CustomizationCaption = "DEL"
        Me.GridColumn2.FieldName = "DEL"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 6
        Me.GridColumn2.Width = 162
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "调度备注"
        Me.GridColumn6.FieldName = "CONSIGNEE"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 7
        Me.GridColumn6.Width = 136
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "库位"
        Me.GridColumn4.FieldName = "KUWEI"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'RepositoryItemImageComboBox1
        '
        Me.RepositoryItemImageComboBox1.AutoHeight = False
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox1.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("自装车", New Decimal(New Integer() {1, 0, 0, -2147483648}), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("待装车", New Decimal(New Integer() {1, 0, 0, 0}), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("装车完毕", New Decimal(New Integer() {2, 0, 0, 0}), -1)})
        Me.RepositoryItemImageComboBox1.Name = "RepositoryItemImageComboBox1"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Appearance.BackColor = System.Drawing.Color.White
        Me.btnPrint.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnPrint.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPrint.Appearance.Options.UseBackColor = True
        Me.btnPrint.Appearance.Options.UseBorderColor = True
        Me.btnPrint.Appearance.Options.UseForeColor = True
        Me.btnPrint.ButtonColor = TMS.GUI.Control.buttonColor.orange
        Me.btnPrint.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.btnPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnPrint.Location = New System.Drawing.Point(735, 599)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(80, 30)
        Me.btnPrint.TabIndex = 69
        Me.btnPrint.Text = "打印(&P)"
        '
        'grdTrans
        '
        Me.grdTrans.AllowDrop = True
        Me.grdTrans.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grdTrans.BizType = ""
        Me.grdTrans.CanExport = True
        Me.grdTrans.CanF1Copy = False
        Me.grdTrans.CanPrint = False
        Me.grdTrans.Location = New System.Drawing.Point(12, 44)
        Me.grdTrans.MainView = Me.grvTrans
        Me.grdTrans.Name = "grdTrans"
        Me.grdTrans.QuickUpdateView = False
        Me.grdTrans.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit3})
        Me.grdTrans.RowStyleField = ""
        Me.grdTrans.ShowOdd = True
        Me.grdTrans.ShowRowNumber = True
        Me.grdTrans.Size = New System.Drawing.Size(366, 591)
        Me.grdTrans.TabIndex = 77
        Me.grdTrans.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvTrans})
        '
        'grvTrans
        '
        Me.grvTrans.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvTrans.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grvTrans.Appearance.FocusedRow.Options.UseBackColor = True
        Me.grvTrans.Appearance.FocusedRow.Options.UseFont = True
        Me.grvTrans.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvTrans.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.grvTrans.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvTrans.Appearance.OddRow.Options.UseBackColor = True
        Me.grvTrans.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grvTrans.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.grvTrans.Appearance.Row.Options.UseFont = True
        Me.grvTrans.Appearance.Row.Options.UseForeColor = True
        Me.grvTrans.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvTrans.Appearance.SelectedRow.Options.UseBackColor = True
        Me.grvTrans.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.grvTrans.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn16, Me.GridColumn7, Me.GridColumn13, Me.GridColumn17})
        Me.grvTrans.GridControl = Me.grdTrans
        Me.grvTrans.GroupRowHeight = 28
        Me.grvTrans.IndicatorWidth = 40
        Me.grvTrans.Name = "grvTrans"
        Me.grvTrans.OptionsBehavior.Editable = False
        Me.grvTrans.OptionsPrint.AutoWidth = False
        Me.grvTrans.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grvTrans.OptionsSelection.EnableAppearanceHideSelection = False
        Me.grvTrans.OptionsSelection.MultiSelect = True
        Me.grvTrans.OptionsView.EnableAppearanceOddRow = True
        Me.grvTrans.OptionsView.ShowGroupPanel = False
        Me.grvTrans.OptionsView.ShowViewCaption = True
        Me.grvTrans.RowHeight = 28
        Me.grvTrans.ViewCaption = "指令清单"
        Me.grvTrans.ViewCaptionHeight = 30
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "承运单位"
        Me.GridColumn16.FieldName = "GROUP_NAME"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 1
        Me.GridColumn16.Width = 87
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "车牌号"
        Me.GridColumn7.FieldName = "TRUCK_NO"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 2
        Me.GridColumn7.Width = 70
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "司机"
        Me.GridColumn13.FieldName = "DRIVER"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 3
        Me.GridColumn13.Width = 97
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "派车单号"
        Me.GridColumn17.FieldName = "TRANS_NO"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 0
        Me.GridColumn17.Width = 87
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        Me.RepositoryItemCheckEdit3.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckEdit3.ValueChecked = New Decimal(New Integer() {1, 0, 0, 0})
        Me.RepositoryItemCheckEdit3.ValueUnchecked = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.LinkLabel2)
        Me.Panel1.Controls.Add(Me.edtJobtype)
        Me.Panel1.Controls.Add(Me.LabelControl4)
        Me.Panel1.Controls.Add(Me.CTextEdit1)
        Me.Panel1.Controls.Add(Me.CButton2)
        Me.Panel1.Controls.Add(Me.CButton1)
        Me.Panel1.Controls.Add(Me.btnSendAll)
        Me.Panel1.Controls.Add(Me.edtTRANS_DATE)
        Me.Panel1.Controls.Add(Me.edtGROUP_NAME)
        Me.Panel1.Controls.Add(Me.CTextEdit3)
        Me.Panel1.Controls.Add(Me.LabelControl8)
        Me.Panel1.Controls.Add(Me.LabelControl7)
        Me.Panel1.Controls.Add(Me.XtraTabControl1)
        Me.Panel1.Controls.Add(Me.LinkLabel19)
        Me.Panel1.Controls.Add(Me.CCheckEdit1)
        Me.Panel1.Controls.Add(Me.chkAppSend)
        Me.Panel1.Controls.Add(Me.lblApp)
        Me.Panel1.Controls.Add(Me.edtStatus)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.edtTihuoRemark)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.btnPrint)
        Me.Panel1.Controls.Add(Me.edtRemark)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.CSaveButton1)
        Me.Panel1.Controls.Add(Me.edtDriver)
        Me.Panel1.Controls.Add(Me.edtTruck_seq)
        Me.Panel1.Controls.Add(Me.edtNo)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.edtTruck)
        Me.Panel1.Controls.Add(Me.LabelControl3)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.edt2)
        Me.Panel1.Controls.Add(Me.CTextEdit19)
        Me.Panel1.Location = New System.Drawing.Point(384, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(907, 635)
        Me.Panel1.TabIndex = 77
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel2.Location = New System.Drawing.Point(276, 12)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(56, 17)
        Me.LinkLabel2.TabIndex = 172
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "查看报到"
        '
        'edtJobtype
        '
        Me.edtJobtype.EnterMoveNextControl = True
        Me.edtJobtype.Location = New System.Drawing.Point(579, 9)
        Me.edtJobtype.Name = "edtJobtype"
        Me.edtJobtype.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtJobtype.Properties.Appearance.Options.UseForeColor = True
        Me.edtJobtype.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtJobtype.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtJobtype.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtJobtype.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtJobtype.Size = New System.Drawing.Size(122, 23)
        Me.edtJobtype.TabIndex = 171
        Me.edtJobtype.Tag = "IFM_JOB_TRANS.TRANS_TYPE"
        Me.edtJobtype.TypeCode = "20004"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(510, 13)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(48, 14)
        Me.LabelControl4.TabIndex = 170
        Me.LabelControl4.Text = "业务类型"
        '
        'CTextEdit1
        '
        Me.CTextEdit1.EnterMoveNextControl = True
        Me.CTextEdit1.Location = New System.Drawing.Point(706, 63)
        Me.CTextEdit1.Name = "CTextEdit1"
        Me.CTextEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit1.Properties.ReadOnly = True
        Me.CTextEdit1.Size = New System.Drawing.Size(99, 23)
        Me.CTextEdit1.TabIndex = 163
        Me.CTextEdit1.Tag = "IFM_JOB_TRANS.ORDER_MODEL"
        '
        'CButton2
        '
        Me.CButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CButton2.Appearance.BackColor = System.Drawing.Color.Gold
        Me.CButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.CButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton2.Appearance.Options.UseBackColor = True
        Me.CButton2.Appearance.Options.UseBorderColor = True
        Me.CButton2.Appearance.Options.UseForeColor = True
        Me.CButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CButton2.ButtonColor = TMS.GUI.Control.buttonColor.warning
        Me.CButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton2.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.CButton2.Location = New System.Drawing.Point(421, 599)
        Me.CButton2.Name = "CButton2"
        Me.CButton2.Size = New System.Drawing.Size(85, 30)
        Me.CButton2.TabIndex = 162
        Me.CButton2.Text = "发送"
        '
        'CButton1
        '
        Me.CButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton1.Appearance.BackColor = System.Drawing.Color.Gold
        Me.CButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.CButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton1.Appearance.Options.UseBackColor = True
        Me.CButton1.Appearance.Options.UseBorderColor = True
        Me.CButton1.Appearance.Options.UseForeColor = True
        Me.CButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CButton1.ButtonColor = TMS.GUI.Control.buttonColor.warning
        Me.CButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.CButton1.Location = New System.Drawing.Point(17, 598)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(134, 30)
        Me.CButton1.TabIndex = 161
        Me.CButton1.Text = "百度地图导航"
        '
        'btnSendAll
        '
        Me.btnSendAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSendAll.Appearance.BackColor = System.Drawing.Color.Gold
        Me.btnSendAll.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnSendAll.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSendAll.Appearance.Options.UseBackColor = True
        Me.btnSendAll.Appearance.Options.UseBorderColor = True
        Me.btnSendAll.Appearance.Options.UseForeColor = True
        Me.btnSendAll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSendAll.ButtonColor = TMS.GUI.Control.buttonColor.warning
        Me.btnSendAll.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.btnSendAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSendAll.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnSendAll.Location = New System.Drawing.Point(510, 599)
        Me.btnSendAll.Name = "btnSendAll"
        Me.btnSendAll.Size = New System.Drawing.Size(134, 30)
        Me.btnSendAll.TabIndex = 140
        Me.btnSendAll.Text = "全部发送"
        '
        'edtTRANS_DATE
        '
        Me.edtTRANS_DATE.EditValue = Nothing
        Me.edtTRANS_DATE.EnterMoveNextControl = True
        Me.edtTRANS_DATE.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.edtTRANS_DATE.Location = New System.Drawing.Point(579, 37)
        Me.edtTRANS_DATE.Name = "edtTRANS_DATE"
        Me.edtTRANS_DATE.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtTRANS_DATE.Properties.Appearance.Options.UseForeColor = True
        Me.edtTRANS_DATE.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtTRANS_DATE.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtTRANS_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtTRANS_DATE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtTRANS_DATE.Properties.DisplayFormat.FormatString = "yyyy-MM-dd HH:mm"
        Me.edtTRANS_DATE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtTRANS_DATE.Properties.EditFormat.FormatString = "yyyy-MM-dd HH:mm"
        Me.edtTRANS_DATE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtTRANS_DATE.Properties.Mask.EditMask = "yyyy-MM-dd HH:mm"
        Me.edtTRANS_DATE.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtTRANS_DATE.Size = New System.Drawing.Size(122, 23)
        Me.edtTRANS_DATE.TabIndex = 160
        Me.edtTRANS_DATE.Tag = "IFM_JOB_TRANS.TRANS_DATE"
        '
        'edtGROUP_NAME
        '
        Me.edtGROUP_NAME.EnterMoveNextControl = True
        Me.edtGROUP_NAME.Location = New System.Drawing.Point(90, 37)
        Me.edtGROUP_NAME.Name = "edtGROUP_NAME"
        Me.edtGROUP_NAME.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtGROUP_NAME.Properties.Appearance.Options.UseForeColor = True
        Me.edtGROUP_NAME.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtGROUP_NAME.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtGROUP_NAME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtGROUP_NAME.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.edtGROUP_NAME.Properties.ReadOnly = True
        Me.edtGROUP_NAME.Size = New System.Drawing.Size(100, 23)
        Me.edtGROUP_NAME.TabIndex = 159
        Me.edtGROUP_NAME.Tag = "IFM_JOB_TRANS.GROUP_NAME"
        Me.edtGROUP_NAME.TypeCode = ""
        '
        'CTextEdit3
        '
        Me.CTextEdit3.EnterMoveNextControl = True
        Me.CTextEdit3.Location = New System.Drawing.Point(706, 89)
        Me.CTextEdit3.Name = "CTextEdit3"
        Me.CTextEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit3.Properties.ReadOnly = True
        Me.CTextEdit3.Size = New System.Drawing.Size(99, 23)
        Me.CTextEdit3.TabIndex = 158
        Me.CTextEdit3.Tag = "IFM_JOB_TRANS.CREATE_BY"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl8.Location = New System.Drawing.Point(338, 39)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(36, 14)
        Me.LabelControl8.TabIndex = 157
        Me.LabelControl8.Text = "车牌号"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl7.Location = New System.Drawing.Point(206, 39)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(24, 14)
        Me.LabelControl7.TabIndex = 156
        Me.LabelControl7.Text = "司机"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.XtraTabControl1.Location = New System.Drawing.Point(6, 121)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(895, 442)
        Me.XtraTabControl1.TabIndex = 153
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        Me.XtraTabControl1.TabPageWidth = 150
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.Header.Font = New System.Drawing.Font("黑体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.XtraTabPage1.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage1.Controls.Add(Me.GroupBox4)
        Me.XtraTabPage1.Controls.Add(Me.grdCar)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(887, 411)
        Me.XtraTabPage1.Text = "商品车装载明细"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LinkLabel16)
        Me.GroupBox4.Controls.Add(Me.LinkLabel6)
        Me.GroupBox4.Location = New System.Drawing.Point(18, 7)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(170, 45)
        Me.GroupBox4.TabIndex = 149
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "转运"
        '
        'LinkLabel16
        '
        Me.LinkLabel16.AutoSize = True
        Me.LinkLabel16.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel16.Location = New System.Drawing.Point(92, 19)
        Me.LinkLabel16.Name = "LinkLabel16"
        Me.LinkLabel16.Size = New System.Drawing.Size(56, 17)
        Me.LinkLabel16.TabIndex = 1
        Me.LinkLabel16.TabStop = True
        Me.LinkLabel16.Text = "选车转运"
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel6.Location = New System.Drawing.Point(20, 19)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(56, 17)
        Me.LinkLabel6.TabIndex = 0
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "整板转运"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.CButton4)
        Me.XtraTabPage2.Controls.Add(Me.grdZhuan)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(887, 411)
        Me.XtraTabPage2.Text = "待运池"
        '
        'CButton4
        '
        Me.CButton4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CButton4.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CButton4.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton4.Appearance.Options.UseBackColor = True
        Me.CButton4.Appearance.Options.UseBorderColor = True
        Me.CButton4.Appearance.Options.UseForeColor = True
        Me.CButton4.ButtonColor = TMS.GUI.Control.buttonColor.blue
        Me.CButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton4.Location = New System.Drawing.Point(19, 19)
        Me.CButton4.Name = "CButton4"
        Me.CButton4.Size = New System.Drawing.Size(75, 23)
        Me.CButton4.TabIndex = 79
        Me.CButton4.Text = "刷新"
        '
        'grdZhuan
        '
        Me.grdZhuan.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdZhuan.BizType = "未配板小车"
        Me.grdZhuan.CanExport = True
        Me.grdZhuan.CanF1Copy = False
        Me.grdZhuan.CanPrint = False
        Me.grdZhuan.Location = New System.Drawing.Point(9, 48)
        Me.grdZhuan.MainView = Me.GridView2
        Me.grdZhuan.Name = "grdZhuan"
        Me.grdZhuan.QuickUpdateView = False
        Me.grdZhuan.RowStyleField = ""
        Me.grdZhuan.ShowOdd = True
        Me.grdZhuan.ShowRowNumber = False
        Me.grdZhuan.Size = New System.Drawing.Size(875, 390)
        Me.grdZhuan.TabIndex = 0
        Me.grdZhuan.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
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
        Me.GridView2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.GridView2.GridControl = Me.grdZhuan
        Me.GridView2.GroupRowHeight = 28
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsPrint.AutoWidth = False
        Me.GridView2.OptionsView.EnableAppearanceOddRow = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.RowHeight = 28
        '
        'LinkLabel19
        '
        Me.LinkLabel19.AutoSize = True
        Me.LinkLabel19.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel19.Location = New System.Drawing.Point(196, 12)
        Me.LinkLabel19.Name = "LinkLabel19"
        Me.LinkLabel19.Size = New System.Drawing.Size(68, 17)
        Me.LinkLabel19.TabIndex = 151
        Me.LinkLabel19.TabStop = True
        Me.LinkLabel19.Text = "选择承运人"
        '
        'CCheckEdit1
        '
        Me.CCheckEdit1.EnterMoveNextControl = True
        Me.CCheckEdit1.Location = New System.Drawing.Point(189, 66)
        Me.CCheckEdit1.Name = "CCheckEdit1"
        Me.CCheckEdit1.Properties.Caption = "已发送外协平台"
        Me.CCheckEdit1.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.CCheckEdit1.Properties.ReadOnly = True
        Me.CCheckEdit1.Properties.ValueChecked = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CCheckEdit1.Properties.ValueUnchecked = New Decimal(New Integer() {0, 0, 0, 0})
        Me.CCheckEdit1.Size = New System.Drawing.Size(106, 19)
        Me.CCheckEdit1.TabIndex = 141
        Me.CCheckEdit1.Tag = "IFM_JOB_TRANS.B_WAIXIE"
        '
        'chkAppSend
        '
        Me.chkAppSend.EnterMoveNextControl = True
        Me.chkAppSend.Location = New System.Drawing.Point(90, 65)
        Me.chkAppSend.Name = "chkAppSend"
        Me.chkAppSend.Properties.Caption = "已发送小程序"
        Me.chkAppSend.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkAppSend.Properties.ReadOnly = True
        Me.chkAppSend.Properties.ValueChecked = New Decimal(New Integer() {1, 0, 0, 0})
        Me.chkAppSend.Properties.ValueUnchecked = New Decimal(New Integer() {0, 0, 0, 0})
        Me.chkAppSend.Size = New System.Drawing.Size(106, 19)
        Me.chkAppSend.TabIndex = 137
        Me.chkAppSend.Tag = "IFM_JOB_TRANS.B_APP"
        '
        'lblApp
        '
        Me.lblApp.Appearance.BackColor = System.Drawing.Color.DeepPink
        Me.lblApp.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblApp.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblApp.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblApp.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblApp.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblApp.Location = New System.Drawing.Point(302, 62)
        Me.lblApp.Name = "lblApp"
        Me.lblApp.Size = New System.Drawing.Size(185, 23)
        Me.lblApp.TabIndex = 136
        Me.lblApp.Text = "司机已绑定小程序"
        Me.lblApp.Visible = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(27, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 14)
        Me.Label3.TabIndex = 103
        Me.Label3.Text = "承运单位"
        '
        'edtTihuoRemark
        '
        Me.edtTihuoRemark.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.edtTihuoRemark.EnterMoveNextControl = True
        Me.edtTihuoRemark.Location = New System.Drawing.Point(75, 569)
        Me.edtTihuoRemark.Name = "edtTihuoRemark"
        Me.edtTihuoRemark.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtTihuoRemark.Properties.Appearance.Options.UseForeColor = True
        Me.edtTihuoRemark.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtTihuoRemark.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtTihuoRemark.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtTihuoRemark.Size = New System.Drawing.Size(439, 23)
        Me.edtTihuoRemark.TabIndex = 78
        Me.edtTihuoRemark.Tag = "IFM_JOB_TRANS.METERS_PLUS_REMARK"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.Location = New System.Drawing.Point(17, 572)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 14)
        Me.Label4.TabIndex = 79
        Me.Label4.Text = "提货备注"
        '
        'edtDriver
        '
        Me.edtDriver.EnterMoveNextControl = True
        Me.edtDriver.Location = New System.Drawing.Point(240, 36)
        Me.edtDriver.Name = "edtDriver"
        Me.edtDriver.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.edtDriver.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtDriver.Properties.Appearance.Options.UseBackColor = True
        Me.edtDriver.Properties.Appearance.Options.UseForeColor = True
        Me.edtDriver.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtDriver.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtDriver.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtDriver.Properties.ReadOnly = True
        Me.edtDriver.Size = New System.Drawing.Size(82, 23)
        Me.edtDriver.TabIndex = 0
        Me.edtDriver.Tag = "IFM_JOB_TRANS.DRIVER"
        '
        'edtTruck_seq
        '
        Me.edtTruck_seq.EnterMoveNextControl = True
        Me.edtTruck_seq.Location = New System.Drawing.Point(382, 10)
        Me.edtTruck_seq.Name = "edtTruck_seq"
        Me.edtTruck_seq.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtTruck_seq.Properties.Appearance.Options.UseForeColor = True
        Me.edtTruck_seq.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtTruck_seq.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtTruck_seq.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtTruck_seq.Properties.ReadOnly = True
        Me.edtTruck_seq.Size = New System.Drawing.Size(105, 23)
        Me.edtTruck_seq.TabIndex = 0
        Me.edtTruck_seq.Tag = "IFM_JOB_TRANS.TRUCK_SEQ"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(338, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 14)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "车号"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(510, 66)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(48, 14)
        Me.LabelControl3.TabIndex = 23
        Me.LabelControl3.Text = "运输状态"
        '
        'CTextEdit19
        '
        Me.CTextEdit19.EnterMoveNextControl = True
        Me.CTextEdit19.Location = New System.Drawing.Point(113, 37)
        Me.CTextEdit19.Name = "CTextEdit19"
        Me.CTextEdit19.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit19.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit19.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit19.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit19.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit19.Size = New System.Drawing.Size(77, 23)
        Me.CTextEdit19.TabIndex = 144
        Me.CTextEdit19.Tag = "IFM_JOB_TRANS.APP_WAIXIE_ID"
        '
        'LinkLabel7
        '
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.Location = New System.Drawing.Point(41, 65)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(29, 12)
        Me.LinkLabel7.TabIndex = 149
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "全选"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.LinkLabel8)
        Me.GroupBox5.Location = New System.Drawing.Point(264, 8)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(89, 45)
        Me.GroupBox5.TabIndex = 148
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "转运"
        '
        'LinkLabel8
        '
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.Location = New System.Drawing.Point(22, 19)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(29, 12)
        Me.LinkLabel8.TabIndex = 0
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "转运"
        '
        'CGridControl1
        '
        Me.CGridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CGridControl1.BizType = "派车单小车明细"
        Me.CGridControl1.CanExport = True
        Me.CGridControl1.CanF1Copy = False
        Me.CGridControl1.CanPrint = False
        Me.CGridControl1.Location = New System.Drawing.Point(3, 88)
        Me.CGridControl1.MainView = Me.GridView1
        Me.CGridControl1.Name = "CGridControl1"
        Me.CGridControl1.QuickUpdateView = False
        Me.CGridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBox2})
        Me.CGridControl1.RowStyleField = ""
        Me.CGridControl1.ShowOdd = True
        Me.CGridControl1.ShowRowNumber = True
        Me.CGridControl1.Size = New System.Drawing.Size(814, 259)
        Me.CGridControl1.TabIndex = 43
        Me.CGridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24})
        Me.GridView1.GridControl = Me.CGridControl1
        Me.GridView1.IndicatorWidth = 35
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "客户名称"
        Me.GridColumn3.FieldName = "CUSTOMER"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        Me.GridColumn3.Width = 103
        '
        'GridColumn18
        '
        Me.GridColumn18.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn18.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn18.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn18.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn18.Caption = "品牌"
        Me.GridColumn18.FieldName = "BRAND"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 1
        '
        'GridColumn19
        '
        Me.GridColumn19.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn19.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn19.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn19.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn19.Caption = "装车地"
        Me.GridColumn19.FieldName = "POL"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 2
        Me.GridColumn19.Width = 101
        '
        'GridColumn20
        '
        Me.GridColumn20.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn20.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn20.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn20.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn20.Caption = "车型"
        Me.GridColumn20.FieldName = "CAR_MODEL"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 4
        Me.GridColumn20.Width = 121
        '
        'GridColumn21
        '
        Me.GridColumn21.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn21.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn21.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn21.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn21.Caption = "VIN"
        Me.GridColumn21.FieldName = "VIN"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 5
        Me.GridColumn21.Width = 162
        '
        'GridColumn22
        '
        Me.GridColumn22.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn22.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn22.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn22.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn22.Caption = "经销店"
        Me.GridColumn22.CustomizationCaption = "DEL"
        Me.GridColumn22.FieldName = "DEL"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 6
        Me.GridColumn22.Width = 162
        '
        'GridColumn23
        '
        Me.GridColumn23.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn23.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn23.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn23.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn23.Caption = "调度备注"
        Me.GridColumn23.FieldName = "CONSIGNEE"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 7
        Me.GridColumn23.Width = 136
        '
        'GridColumn24
        '
        Me.GridColumn24.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn24.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn24.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn24.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn24.Caption = "库位"
        Me.GridColumn24.FieldName = "KUWEI"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 3
        '
        'RepositoryItemImageComboBox2
        '
        Me.RepositoryItemImageComboBox2.AutoHeight = False
        Me.RepositoryItemImageComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox2.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("自装车", New Decimal(New Integer() {1, 0, 0, -2147483648}), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("待装车", New Decimal(New Integer() {1, 0, 0, 0}), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("装车完毕", New Decimal(New Integer() {2, 0, 0, 0}), -1)})
        Me.RepositoryItemImageComboBox2.Name = "RepositoryItemImageComboBox2"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.LinkLabel9)
        Me.GroupBox6.Controls.Add(Me.LinkLabel10)
        Me.GroupBox6.Controls.Add(Me.LinkLabel11)
        Me.GroupBox6.Location = New System.Drawing.Point(3, 8)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(248, 45)
        Me.GroupBox6.TabIndex = 146
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "创建/导入"
        '
        'LinkLabel9
        '
        Me.LinkLabel9.AutoSize = True
        Me.LinkLabel9.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel9.Location = New System.Drawing.Point(84, 19)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(53, 12)
        Me.LinkLabel9.TabIndex = 93
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "选择加入"
        '
        'LinkLabel10
        '
        Me.LinkLabel10.AutoSize = True
        Me.LinkLabel10.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel10.Location = New System.Drawing.Point(14, 19)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(53, 12)
        Me.LinkLabel10.TabIndex = 64
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "粘贴导入"
        '
        'LinkLabel11
        '
        Me.LinkLabel11.AutoSize = True
        Me.LinkLabel11.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel11.Location = New System.Drawing.Point(160, 19)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(53, 12)
        Me.LinkLabel11.TabIndex = 64
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = "批量新建"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.LinkLabel12)
        Me.GroupBox7.Controls.Add(Me.LinkLabel13)
        Me.GroupBox7.Controls.Add(Me.LinkLabel14)
        Me.GroupBox7.Location = New System.Drawing.Point(370, 8)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(329, 45)
        Me.GroupBox7.TabIndex = 145
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "转移/取消"
        '
        'LinkLabel12
        '
        Me.LinkLabel12.AutoSize = True
        Me.LinkLabel12.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel12.Location = New System.Drawing.Point(104, 18)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(65, 12)
        Me.LinkLabel12.TabIndex = 75
        Me.LinkLabel12.TabStop = True
        Me.LinkLabel12.Text = "移到待运池"
        '
        'LinkLabel13
        '
        Me.LinkLabel13.AutoSize = True
        Me.LinkLabel13.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel13.Location = New System.Drawing.Point(191, 19)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Size = New System.Drawing.Size(89, 12)
        Me.LinkLabel13.TabIndex = 65
        Me.LinkLabel13.TabStop = True
        Me.LinkLabel13.Text = "全部移到待运池"
        '
        'LinkLabel14
        '
        Me.LinkLabel14.AutoSize = True
        Me.LinkLabel14.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel14.Location = New System.Drawing.Point(16, 18)
        Me.LinkLabel14.Name = "LinkLabel14"
        Me.LinkLabel14.Size = New System.Drawing.Size(77, 12)
        Me.LinkLabel14.TabIndex = 92
        Me.LinkLabel14.TabStop = True
        Me.LinkLabel14.Text = "小车计划取消"
        '
        'GroupBox8
        '
        Me.GroupBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.Controls.Add(Me.LinkLabel15)
        Me.GroupBox8.Location = New System.Drawing.Point(705, 8)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(112, 45)
        Me.GroupBox8.TabIndex = 147
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "自装车"
        '
        'LinkLabel15
        '
        Me.LinkLabel15.AutoSize = True
        Me.LinkLabel15.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel15.Location = New System.Drawing.Point(23, 18)
        Me.LinkLabel15.Name = "LinkLabel15"
        Me.LinkLabel15.Size = New System.Drawing.Size(65, 12)
        Me.LinkLabel15.TabIndex = 80
        Me.LinkLabel15.TabStop = True
        Me.LinkLabel15.Text = "新增自装车"
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.Gold
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LabelControl1.Location = New System.Drawing.Point(718, 324)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(50, 23)
        Me.LabelControl1.TabIndex = 131
        Me.LabelControl1.Text = "待装车"
        Me.LabelControl1.Visible = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.YellowGreen
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.LabelControl2.Location = New System.Drawing.Point(767, 324)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(50, 23)
        Me.LabelControl2.TabIndex = 130
        Me.LabelControl2.Text = "已装车"
        Me.LabelControl2.Visible = False
        '
        'AlertControl1
        '
        Me.AlertControl1.AllowHotTrack = False
        Me.AlertControl1.AppearanceText.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.AlertControl1.AppearanceText.Options.UseFont = True
        Me.AlertControl1.AutoFormDelay = 1500
        Me.AlertControl1.FormDisplaySpeed = DevExpress.XtraBars.Alerter.AlertFormDisplaySpeed.Slow
        Me.AlertControl1.FormLocation = DevExpress.XtraBars.Alerter.AlertFormLocation.BottomLeft
        Me.AlertControl1.FormMaxCount = 3
        Me.AlertControl1.FormShowingEffect = DevExpress.XtraBars.Alerter.AlertFormShowingEffect.MoveHorizontal
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.AlertControl1.ShowPinButton = False
        '
        'CButton3
        '
        Me.CButton3.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton3.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton3.Appearance.Options.UseBackColor = True
        Me.CButton3.Appearance.Options.UseBorderColor = True
        Me.CButton3.Appearance.Options.UseForeColor = True
        Me.CButton3.ButtonColor = TMS.GUI.Control.buttonColor.orange
        Me.CButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton3.Location = New System.Drawing.Point(15, 12)
        Me.CButton3.Name = "CButton3"
        Me.CButton3.Size = New System.Drawing.Size(75, 23)
        Me.CButton3.TabIndex = 78
        Me.CButton3.Text = "合并"
        '
        'frmTransEditNew
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.ClientSize = New System.Drawing.Size(1295, 647)
        Me.Controls.Add(Me.CButton3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.grdTrans)
        Me.Name = "frmTransEditNew"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "配板"
        CType(Me.edtNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTruck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edt2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edt2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdCar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvCar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdTrans, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvTrans, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.edtJobtype.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTRANS_DATE.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTRANS_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtGROUP_NAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.grdZhuan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAppSend.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTihuoRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDriver.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTruck_seq.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit19.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.CGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
