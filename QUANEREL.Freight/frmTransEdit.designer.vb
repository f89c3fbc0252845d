Partial Public Class frmTransEdit
    Inherits TMS.GUI.Control.CBaseForm

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Me.Label1 = New DevExpress.XtraEditors.LabelControl
        Me.edtNo = New TMS.GUI.Control.CTextEdit
        Me.edtTruck = New TMS.GUI.Control.CTextEdit
        Me.Label10 = New DevExpress.XtraEditors.LabelControl
        Me.edtStatus = New TMS.GUI.Control.CTextEdit
        Me.Label13 = New DevExpress.XtraEditors.LabelControl
        Me.Label16 = New DevExpress.XtraEditors.LabelControl
        Me.edt2 = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.btnPre = New TMS.GUI.Control.CButton
        Me.btnNext = New TMS.GUI.Control.CButton
        Me.grdCar = New TMS.GUI.Control.CGridControl(Me.components)
        Me.grvCar = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
        Me.btnDel = New TMS.GUI.Control.CButton
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.edtJobtype = New TMS.GUI.Control.CComboBoxEdit
        Me.CButton3 = New TMS.GUI.Control.CButton
        Me.CCloseButton1 = New TMS.GUI.Control.CCloseButton
        Me.btnPrint = New TMS.GUI.Control.CPrintButton
        Me.CSaveButton1 = New TMS.GUI.Control.CSaveButton
        Me.edtTRANS_DATE = New TMS.GUI.Control.CDateTimeEdit(Me.components)
        Me.edtGROUP_NAME = New TMS.GUI.Control.CComboBoxEdit
        Me.CTextEdit3 = New TMS.GUI.Control.CTextEdit
        Me.grdOther = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.pageCar = New DevExpress.XtraTab.XtraTabPage
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.lkCalc = New System.Windows.Forms.LinkLabel
        Me.lblDownload = New System.Windows.Forms.LinkLabel
        Me.lblImport = New System.Windows.Forms.LinkLabel
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.LinkLabel16 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lkHEbing = New System.Windows.Forms.LinkLabel
        Me.lblNewZi7 = New System.Windows.Forms.LinkLabel
        Me.lblNewZi = New System.Windows.Forms.LinkLabel
        Me.pageLine = New DevExpress.XtraTab.XtraTabPage
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.CButton4 = New TMS.GUI.Control.CButton
        Me.btnBaiduReloadLine = New TMS.GUI.Control.CButton
        Me.grdLine = New TMS.GUI.Control.CGridControl(Me.components)
        Me.grvLine = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.btnGPS = New TMS.GUI.Control.CButton
        Me.edtBaidu = New TMS.GUI.Control.CButton
        Me.btnDelSelect = New TMS.GUI.Control.CButton
        Me.btnAutoDel = New TMS.GUI.Control.CButton
        Me.btnInit = New TMS.GUI.Control.CButton
        Me.CButton1 = New TMS.GUI.Control.CButton
        Me.lblLine = New DevExpress.XtraEditors.LabelControl
        Me.btnPol = New TMS.GUI.Control.CButton
        Me.flpLine = New System.Windows.Forms.FlowLayoutPanel
        Me.pageHui = New DevExpress.XtraTab.XtraTabPage
        Me.CButton2 = New TMS.GUI.Control.CButton
        Me.grdHui = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.pageZhuan = New DevExpress.XtraTab.XtraTabPage
        Me.CButton6 = New TMS.GUI.Control.CButton
        Me.CButton5 = New TMS.GUI.Control.CButton
        Me.grdCarZhuan = New TMS.GUI.Control.CGridControl(Me.components)
        Me.grvCar2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.pageSJJS = New DevExpress.XtraTab.XtraTabPage
        Me.CButton7 = New TMS.GUI.Control.CButton
        Me.grdCharge = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.CTextEdit5 = New TMS.GUI.Control.CTextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.CTextEdit4 = New TMS.GUI.Control.CTextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.CTextEdit8 = New TMS.GUI.Control.CTextEdit
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.CTextEdit9 = New TMS.GUI.Control.CTextEdit
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.CTextEdit2 = New TMS.GUI.Control.CTextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.pageRemark = New DevExpress.XtraTab.XtraTabPage
        Me.edtRemark = New TMS.GUI.Control.CMemoEdit
        Me.edtTihuoRemark = New TMS.GUI.Control.CMemoEdit
        Me.Label4 = New DevExpress.XtraEditors.LabelControl
        Me.LinkLabel19 = New System.Windows.Forms.LinkLabel
        Me.CCheckEdit1 = New TMS.GUI.Control.CCheckEdit
        Me.chkAppSend = New TMS.GUI.Control.CCheckEdit
        Me.btnSend = New TMS.GUI.Control.CButton
        Me.Label3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.edtDriver = New TMS.GUI.Control.CTextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel
        Me.CGridControl1 = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemImageComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel13 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel14 = New System.Windows.Forms.LinkLabel
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.LinkLabel15 = New System.Windows.Forms.LinkLabel
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        CType(Me.edtNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTruck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edt2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edt2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdCar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvCar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.edtJobtype.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTRANS_DATE.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTRANS_DATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtGROUP_NAME.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdOther, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.pageCar.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.pageLine.SuspendLayout()
        CType(Me.grdLine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvLine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pageHui.SuspendLayout()
        CType(Me.grdHui, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pageZhuan.SuspendLayout()
        CType(Me.grdCarZhuan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvCar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pageSJJS.SuspendLayout()
        CType(Me.grdCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pageRemark.SuspendLayout()
        CType(Me.edtRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTihuoRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAppSend.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDriver.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Location = New System.Drawing.Point(32, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "派车单号"
        '
        'edtNo
        '
        Me.edtNo.EnterMoveNextControl = True
        Me.edtNo.Location = New System.Drawing.Point(95, 37)
        Me.edtNo.Name = "edtNo"
        Me.edtNo.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtNo.Properties.Appearance.Options.UseForeColor = True
        Me.edtNo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtNo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtNo.Size = New System.Drawing.Size(100, 23)
        Me.edtNo.TabIndex = 0
        Me.edtNo.Tag = "IFM_JOB_TRANS.TRANS_NO"
        '
        'edtTruck
        '
        Me.edtTruck.EditValue = "车牌号"
        Me.edtTruck.EnterMoveNextControl = True
        Me.edtTruck.Location = New System.Drawing.Point(384, 64)
        Me.edtTruck.Name = "edtTruck"
        Me.edtTruck.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.edtTruck.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtTruck.Properties.Appearance.Options.UseBackColor = True
        Me.edtTruck.Properties.Appearance.Options.UseForeColor = True
        Me.edtTruck.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtTruck.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtTruck.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtTruck.Size = New System.Drawing.Size(105, 23)
        Me.edtTruck.TabIndex = 17
        Me.edtTruck.Tag = "IFM_JOB_TRANS.TRUCK_NO"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(522, 40)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 14)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "运输日期"
        '
        'edtStatus
        '
        Me.edtStatus.EnterMoveNextControl = True
        Me.edtStatus.Location = New System.Drawing.Point(974, 63)
        Me.edtStatus.Name = "edtStatus"
        Me.edtStatus.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtStatus.Properties.Appearance.Options.UseForeColor = True
        Me.edtStatus.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtStatus.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtStatus.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtStatus.Properties.ReadOnly = True
        Me.edtStatus.Size = New System.Drawing.Size(122, 23)
        Me.edtStatus.TabIndex = 15
        Me.edtStatus.Tag = "IFM_JOB_TRANS.STATUS"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(522, 66)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 14)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "制单日期"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(44, 156)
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
        Me.edt2.Location = New System.Drawing.Point(612, 63)
        Me.edt2.Name = "edt2"
        Me.edt2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edt2.Properties.Appearance.Options.UseForeColor = True
        Me.edt2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edt2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edt2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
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
        'btnPre
        '
        Me.btnPre.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPre.Appearance.BackColor = System.Drawing.Color.White
        Me.btnPre.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnPre.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPre.Appearance.Options.UseBackColor = True
        Me.btnPre.Appearance.Options.UseBorderColor = True
        Me.btnPre.Appearance.Options.UseForeColor = True
        Me.btnPre.ButtonColor = TMS.GUI.Control.buttonColor.white
        Me.btnPre.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnPre.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPre.Location = New System.Drawing.Point(32, 645)
        Me.btnPre.Margin = New System.Windows.Forms.Padding(6)
        Me.btnPre.Name = "btnPre"
        Me.btnPre.Size = New System.Drawing.Size(80, 35)
        Me.btnPre.TabIndex = 31
        Me.btnPre.Text = "上一张"
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNext.Appearance.BackColor = System.Drawing.Color.White
        Me.btnNext.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnNext.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnNext.Appearance.Options.UseBackColor = True
        Me.btnNext.Appearance.Options.UseBorderColor = True
        Me.btnNext.Appearance.Options.UseForeColor = True
        Me.btnNext.ButtonColor = TMS.GUI.Control.buttonColor.white
        Me.btnNext.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNext.Location = New System.Drawing.Point(124, 645)
        Me.btnNext.Margin = New System.Windows.Forms.Padding(6)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(80, 35)
        Me.btnNext.TabIndex = 32
        Me.btnNext.Text = "下一张"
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
        Me.grdCar.Location = New System.Drawing.Point(11, 77)
        Me.grdCar.MainView = Me.grvCar
        Me.grdCar.Name = "grdCar"
        Me.grdCar.QuickUpdateView = False
        Me.grdCar.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBox1})
        Me.grdCar.RowStyleField = ""
        Me.grdCar.ShowOdd = True
        Me.grdCar.ShowRowNumber = True
        Me.grdCar.Size = New System.Drawing.Size(1144, 303)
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
        Me.grvCar.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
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
        'btnDel
        '
        Me.btnDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnDel.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.btnDel.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnDel.Appearance.Options.UseBackColor = True
        Me.btnDel.Appearance.Options.UseBorderColor = True
        Me.btnDel.Appearance.Options.UseForeColor = True
        Me.btnDel.ButtonColor = TMS.GUI.Control.buttonColor.Gray
        Me.btnDel.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnDel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDel.Location = New System.Drawing.Point(216, 649)
        Me.btnDel.Margin = New System.Windows.Forms.Padding(6)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(86, 31)
        Me.btnDel.TabIndex = 46
        Me.btnDel.Text = "删除派车单"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.Location = New System.Drawing.Point(116, 19)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(68, 17)
        Me.LinkLabel1.TabIndex = 75
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "移到待运池"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LinkLabel2)
        Me.Panel1.Controls.Add(Me.edtJobtype)
        Me.Panel1.Controls.Add(Me.CButton3)
        Me.Panel1.Controls.Add(Me.CCloseButton1)
        Me.Panel1.Controls.Add(Me.btnPrint)
        Me.Panel1.Controls.Add(Me.CSaveButton1)
        Me.Panel1.Controls.Add(Me.btnPre)
        Me.Panel1.Controls.Add(Me.btnNext)
        Me.Panel1.Controls.Add(Me.btnDel)
        Me.Panel1.Controls.Add(Me.edtTRANS_DATE)
        Me.Panel1.Controls.Add(Me.edtGROUP_NAME)
        Me.Panel1.Controls.Add(Me.CTextEdit3)
        Me.Panel1.Controls.Add(Me.grdOther)
        Me.Panel1.Controls.Add(Me.LabelControl8)
        Me.Panel1.Controls.Add(Me.LabelControl7)
        Me.Panel1.Controls.Add(Me.XtraTabControl1)
        Me.Panel1.Controls.Add(Me.LinkLabel19)
        Me.Panel1.Controls.Add(Me.CCheckEdit1)
        Me.Panel1.Controls.Add(Me.chkAppSend)
        Me.Panel1.Controls.Add(Me.btnSend)
        Me.Panel1.Controls.Add(Me.edtStatus)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.LabelControl4)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.edtDriver)
        Me.Panel1.Controls.Add(Me.edtNo)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.edtTruck)
        Me.Panel1.Controls.Add(Me.LabelControl3)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.edt2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1230, 704)
        Me.Panel1.TabIndex = 77
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel2.Location = New System.Drawing.Point(381, 40)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(56, 17)
        Me.LinkLabel2.TabIndex = 170
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "查看报到"
        '
        'edtJobtype
        '
        Me.edtJobtype.EnterMoveNextControl = True
        Me.edtJobtype.Location = New System.Drawing.Point(974, 37)
        Me.edtJobtype.Name = "edtJobtype"
        Me.edtJobtype.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtJobtype.Properties.Appearance.Options.UseForeColor = True
        Me.edtJobtype.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtJobtype.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtJobtype.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtJobtype.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtJobtype.Size = New System.Drawing.Size(122, 23)
        Me.edtJobtype.TabIndex = 169
        Me.edtJobtype.Tag = "IFM_JOB_TRANS.TRANS_TYPE"
        Me.edtJobtype.TypeCode = "20004"
        '
        'CButton3
        '
        Me.CButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CButton3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CButton3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CButton3.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton3.Appearance.Options.UseBackColor = True
        Me.CButton3.Appearance.Options.UseBorderColor = True
        Me.CButton3.Appearance.Options.UseForeColor = True
        Me.CButton3.ButtonColor = TMS.GUI.Control.buttonColor.Green
        Me.CButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton3.Location = New System.Drawing.Point(660, 649)
        Me.CButton3.Margin = New System.Windows.Forms.Padding(6)
        Me.CButton3.Name = "CButton3"
        Me.CButton3.Size = New System.Drawing.Size(114, 31)
        Me.CButton3.TabIndex = 168
        Me.CButton3.Text = "标记为已完成"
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
        Me.CCloseButton1.ButtonColor = TMS.GUI.Control.buttonColor.Gray
        Me.CCloseButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CCloseButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCloseButton1.Location = New System.Drawing.Point(1109, 645)
        Me.CCloseButton1.Name = "CCloseButton1"
        Me.CCloseButton1.Size = New System.Drawing.Size(87, 35)
        Me.CCloseButton1.TabIndex = 167
        Me.CCloseButton1.Text = "关闭(&C)"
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
        Me.btnPrint.ButtonColor = TMS.GUI.Control.buttonColor.white
        Me.btnPrint.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint.Location = New System.Drawing.Point(1009, 645)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(87, 35)
        Me.btnPrint.TabIndex = 166
        Me.btnPrint.Text = "打印(&P)"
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
        Me.CSaveButton1.ButtonColor = TMS.GUI.Control.buttonColor.Cyan
        Me.CSaveButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CSaveButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSaveButton1.Location = New System.Drawing.Point(909, 645)
        Me.CSaveButton1.Name = "CSaveButton1"
        Me.CSaveButton1.Size = New System.Drawing.Size(87, 35)
        Me.CSaveButton1.TabIndex = 165
        Me.CSaveButton1.Text = "保存(&S)"
        '
        'edtTRANS_DATE
        '
        Me.edtTRANS_DATE.EditValue = Nothing
        Me.edtTRANS_DATE.EnterMoveNextControl = True
        Me.edtTRANS_DATE.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.edtTRANS_DATE.Location = New System.Drawing.Point(612, 37)
        Me.edtTRANS_DATE.Name = "edtTRANS_DATE"
        Me.edtTRANS_DATE.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtTRANS_DATE.Properties.Appearance.Options.UseForeColor = True
        Me.edtTRANS_DATE.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtTRANS_DATE.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtTRANS_DATE.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtTRANS_DATE.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtTRANS_DATE.Properties.DisplayFormat.FormatString = "yyyy-MM-dd HH:mm"
        Me.edtTRANS_DATE.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtTRANS_DATE.Properties.EditFormat.FormatString = "yyyy-MM-dd HH:mm"
        Me.edtTRANS_DATE.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtTRANS_DATE.Properties.Mask.EditMask = "yyyy-MM-dd HH:mm"
        Me.edtTRANS_DATE.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtTRANS_DATE.Size = New System.Drawing.Size(226, 23)
        Me.edtTRANS_DATE.TabIndex = 160
        Me.edtTRANS_DATE.Tag = "IFM_JOB_TRANS.TRANS_DATE"
        '
        'edtGROUP_NAME
        '
        Me.edtGROUP_NAME.EnterMoveNextControl = True
        Me.edtGROUP_NAME.Location = New System.Drawing.Point(95, 64)
        Me.edtGROUP_NAME.Name = "edtGROUP_NAME"
        Me.edtGROUP_NAME.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtGROUP_NAME.Properties.Appearance.Options.UseForeColor = True
        Me.edtGROUP_NAME.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtGROUP_NAME.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtGROUP_NAME.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtGROUP_NAME.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.edtGROUP_NAME.Properties.ReadOnly = True
        Me.edtGROUP_NAME.Size = New System.Drawing.Size(100, 23)
        Me.edtGROUP_NAME.TabIndex = 159
        Me.edtGROUP_NAME.Tag = "IFM_JOB_TRANS.GROUP_NAME"
        Me.edtGROUP_NAME.TypeCode = "TS_SUPPLIER"
        '
        'CTextEdit3
        '
        Me.CTextEdit3.EnterMoveNextControl = True
        Me.CTextEdit3.Location = New System.Drawing.Point(739, 63)
        Me.CTextEdit3.Name = "CTextEdit3"
        Me.CTextEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit3.Properties.ReadOnly = True
        Me.CTextEdit3.Size = New System.Drawing.Size(99, 23)
        Me.CTextEdit3.TabIndex = 158
        Me.CTextEdit3.Tag = "IFM_JOB_TRANS.CREATE_BY"
        '
        'grdOther
        '
        Me.grdOther.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdOther.BizType = "派车单附加信息"
        Me.grdOther.CanExport = True
        Me.grdOther.CanF1Copy = False
        Me.grdOther.CanPrint = False
        Me.grdOther.Location = New System.Drawing.Point(27, 548)
        Me.grdOther.MainView = Me.GridView2
        Me.grdOther.Name = "grdOther"
        Me.grdOther.QuickUpdateView = False
        Me.grdOther.RowStyleField = ""
        Me.grdOther.ShowOdd = True
        Me.grdOther.ShowRowNumber = False
        Me.grdOther.Size = New System.Drawing.Size(1172, 80)
        Me.grdOther.TabIndex = 160
        Me.grdOther.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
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
        Me.GridView2.GridControl = Me.grdOther
        Me.GridView2.GroupRowHeight = 28
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsPrint.AutoWidth = False
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView2.OptionsSelection.EnableAppearanceHideSelection = False
        Me.GridView2.OptionsView.EnableAppearanceOddRow = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.RowHeight = 28
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl8.Location = New System.Drawing.Point(340, 68)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(36, 14)
        Me.LabelControl8.TabIndex = 157
        Me.LabelControl8.Text = "车牌号"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl7.Location = New System.Drawing.Point(208, 68)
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
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("黑体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(27, 112)
        Me.XtraTabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.pageCar
        Me.XtraTabControl1.Size = New System.Drawing.Size(1177, 425)
        Me.XtraTabControl1.TabIndex = 153
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.pageCar, Me.pageLine, Me.pageHui, Me.pageZhuan, Me.pageSJJS, Me.pageRemark})
        Me.XtraTabControl1.TabPageWidth = 150
        '
        'pageCar
        '
        Me.pageCar.Controls.Add(Me.GroupBox9)
        Me.pageCar.Controls.Add(Me.GroupBox4)
        Me.pageCar.Controls.Add(Me.grdCar)
        Me.pageCar.Controls.Add(Me.GroupBox2)
        Me.pageCar.Controls.Add(Me.GroupBox1)
        Me.pageCar.Controls.Add(Me.GroupBox3)
        Me.pageCar.Name = "pageCar"
        Me.pageCar.Size = New System.Drawing.Size(1171, 396)
        Me.pageCar.Text = "商品车装载明细"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.lkCalc)
        Me.GroupBox9.Controls.Add(Me.lblDownload)
        Me.GroupBox9.Controls.Add(Me.lblImport)
        Me.GroupBox9.Location = New System.Drawing.Point(855, 21)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(269, 45)
        Me.GroupBox9.TabIndex = 146
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "信息补录"
        '
        'lkCalc
        '
        Me.lkCalc.AutoSize = True
        Me.lkCalc.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lkCalc.Location = New System.Drawing.Point(181, 19)
        Me.lkCalc.Name = "lkCalc"
        Me.lkCalc.Size = New System.Drawing.Size(56, 17)
        Me.lkCalc.TabIndex = 85
        Me.lkCalc.TabStop = True
        Me.lkCalc.Text = "全部计算"
        '
        'lblDownload
        '
        Me.lblDownload.AutoSize = True
        Me.lblDownload.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lblDownload.Location = New System.Drawing.Point(19, 19)
        Me.lblDownload.Name = "lblDownload"
        Me.lblDownload.Size = New System.Drawing.Size(56, 17)
        Me.lblDownload.TabIndex = 84
        Me.lblDownload.TabStop = True
        Me.lblDownload.Text = "下载模板"
        '
        'lblImport
        '
        Me.lblImport.AutoSize = True
        Me.lblImport.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lblImport.Location = New System.Drawing.Point(96, 19)
        Me.lblImport.Name = "lblImport"
        Me.lblImport.Size = New System.Drawing.Size(61, 17)
        Me.lblImport.TabIndex = 83
        Me.lblImport.TabStop = True
        Me.lblImport.Text = "导入excel"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LinkLabel16)
        Me.GroupBox4.Controls.Add(Me.LinkLabel6)
        Me.GroupBox4.Location = New System.Drawing.Point(197, 21)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(170, 45)
        Me.GroupBox4.TabIndex = 148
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
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LinkLabel5)
        Me.GroupBox2.Controls.Add(Me.LinkLabel3)
        Me.GroupBox2.Location = New System.Drawing.Point(11, 21)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(180, 45)
        Me.GroupBox2.TabIndex = 146
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "创建/导入"
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel5.Location = New System.Drawing.Point(14, 19)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(80, 17)
        Me.LinkLabel5.TabIndex = 93
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "从待运池检索"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel3.Location = New System.Drawing.Point(108, 19)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(56, 17)
        Me.LinkLabel3.TabIndex = 64
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "批量新建"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LinkLabel1)
        Me.GroupBox1.Controls.Add(Me.LinkLabel4)
        Me.GroupBox1.Location = New System.Drawing.Point(380, 21)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(195, 45)
        Me.GroupBox1.TabIndex = 145
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "转移/删除"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel4.Location = New System.Drawing.Point(19, 19)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(80, 17)
        Me.LinkLabel4.TabIndex = 92
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "删除所选明细"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lkHEbing)
        Me.GroupBox3.Controls.Add(Me.lblNewZi7)
        Me.GroupBox3.Controls.Add(Me.lblNewZi)
        Me.GroupBox3.Location = New System.Drawing.Point(581, 21)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(271, 45)
        Me.GroupBox3.TabIndex = 147
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "手动新增/合并"
        '
        'lkHEbing
        '
        Me.lkHEbing.AutoSize = True
        Me.lkHEbing.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lkHEbing.Location = New System.Drawing.Point(145, 19)
        Me.lkHEbing.Name = "lkHEbing"
        Me.lkHEbing.Size = New System.Drawing.Size(92, 17)
        Me.lkHEbing.TabIndex = 82
        Me.lkHEbing.TabStop = True
        Me.lkHEbing.Text = "合并其他派车单"
        '
        'lblNewZi7
        '
        Me.lblNewZi7.AutoSize = True
        Me.lblNewZi7.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lblNewZi7.Location = New System.Drawing.Point(76, 19)
        Me.lblNewZi7.Name = "lblNewZi7"
        Me.lblNewZi7.Size = New System.Drawing.Size(51, 17)
        Me.lblNewZi7.TabIndex = 81
        Me.lblNewZi7.TabStop = True
        Me.lblNewZi7.Text = "创建7台"
        '
        'lblNewZi
        '
        Me.lblNewZi.AutoSize = True
        Me.lblNewZi.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lblNewZi.Location = New System.Drawing.Point(16, 19)
        Me.lblNewZi.Name = "lblNewZi"
        Me.lblNewZi.Size = New System.Drawing.Size(51, 17)
        Me.lblNewZi.TabIndex = 80
        Me.lblNewZi.TabStop = True
        Me.lblNewZi.Text = "创建1台"
        '
        'pageLine
        '
        Me.pageLine.Controls.Add(Me.LabelControl14)
        Me.pageLine.Controls.Add(Me.CButton4)
        Me.pageLine.Controls.Add(Me.btnBaiduReloadLine)
        Me.pageLine.Controls.Add(Me.grdLine)
        Me.pageLine.Controls.Add(Me.btnGPS)
        Me.pageLine.Controls.Add(Me.edtBaidu)
        Me.pageLine.Controls.Add(Me.btnDelSelect)
        Me.pageLine.Controls.Add(Me.btnAutoDel)
        Me.pageLine.Controls.Add(Me.btnInit)
        Me.pageLine.Controls.Add(Me.CButton1)
        Me.pageLine.Controls.Add(Me.lblLine)
        Me.pageLine.Controls.Add(Me.btnPol)
        Me.pageLine.Controls.Add(Me.flpLine)
        Me.pageLine.Name = "pageLine"
        Me.pageLine.Size = New System.Drawing.Size(1171, 396)
        Me.pageLine.Text = "线路"
        '
        'LabelControl14
        '
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl14.LineVisible = True
        Me.LabelControl14.Location = New System.Drawing.Point(11, 17)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(1186, 19)
        Me.LabelControl14.TabIndex = 206
        Me.LabelControl14.Text = "手动规划里程"
        '
        'CButton4
        '
        Me.CButton4.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton4.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton4.Appearance.Options.UseBackColor = True
        Me.CButton4.Appearance.Options.UseBorderColor = True
        Me.CButton4.Appearance.Options.UseForeColor = True
        Me.CButton4.ButtonColor = TMS.GUI.Control.buttonColor.white
        Me.CButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton4.Location = New System.Drawing.Point(408, 179)
        Me.CButton4.Margin = New System.Windows.Forms.Padding(6)
        Me.CButton4.Name = "CButton4"
        Me.CButton4.Size = New System.Drawing.Size(162, 31)
        Me.CButton4.TabIndex = 164
        Me.CButton4.Text = "从里程表刷新线路里程"
        '
        'btnBaiduReloadLine
        '
        Me.btnBaiduReloadLine.Appearance.BackColor = System.Drawing.Color.White
        Me.btnBaiduReloadLine.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnBaiduReloadLine.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnBaiduReloadLine.Appearance.Options.UseBackColor = True
        Me.btnBaiduReloadLine.Appearance.Options.UseBorderColor = True
        Me.btnBaiduReloadLine.Appearance.Options.UseForeColor = True
        Me.btnBaiduReloadLine.ButtonColor = TMS.GUI.Control.buttonColor.white
        Me.btnBaiduReloadLine.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnBaiduReloadLine.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBaiduReloadLine.Location = New System.Drawing.Point(244, 179)
        Me.btnBaiduReloadLine.Margin = New System.Windows.Forms.Padding(6)
        Me.btnBaiduReloadLine.Name = "btnBaiduReloadLine"
        Me.btnBaiduReloadLine.Size = New System.Drawing.Size(152, 31)
        Me.btnBaiduReloadLine.TabIndex = 163
        Me.btnBaiduReloadLine.Text = "重新加载导航线路"
        '
        'grdLine
        '
        Me.grdLine.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdLine.BizType = "派车单线路"
        Me.grdLine.CanExport = True
        Me.grdLine.CanF1Copy = False
        Me.grdLine.CanPrint = False
        Me.grdLine.Location = New System.Drawing.Point(8, 219)
        Me.grdLine.MainView = Me.grvLine
        Me.grdLine.Name = "grdLine"
        Me.grdLine.QuickUpdateView = False
        Me.grdLine.RowStyleField = ""
        Me.grdLine.ShowOdd = True
        Me.grdLine.ShowRowNumber = True
        Me.grdLine.Size = New System.Drawing.Size(1148, 171)
        Me.grdLine.TabIndex = 154
        Me.grdLine.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvLine})
        '
        'grvLine
        '
        Me.grvLine.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvLine.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grvLine.Appearance.FocusedRow.Options.UseBackColor = True
        Me.grvLine.Appearance.FocusedRow.Options.UseFont = True
        Me.grvLine.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvLine.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.grvLine.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvLine.Appearance.OddRow.Options.UseBackColor = True
        Me.grvLine.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grvLine.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.grvLine.Appearance.Row.Options.UseFont = True
        Me.grvLine.Appearance.Row.Options.UseForeColor = True
        Me.grvLine.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvLine.Appearance.SelectedRow.Options.UseBackColor = True
        Me.grvLine.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.grvLine.GridControl = Me.grdLine
        Me.grvLine.GroupRowHeight = 28
        Me.grvLine.IndicatorWidth = 40
        Me.grvLine.Name = "grvLine"
        Me.grvLine.OptionsPrint.AutoWidth = False
        Me.grvLine.OptionsSelection.MultiSelect = True
        Me.grvLine.OptionsView.EnableAppearanceOddRow = True
        Me.grvLine.OptionsView.ShowGroupPanel = False
        Me.grvLine.RowHeight = 28
        Me.grvLine.ViewCaption = "结算轨迹"
        '
        'btnGPS
        '
        Me.btnGPS.Appearance.BackColor = System.Drawing.Color.Gold
        Me.btnGPS.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnGPS.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnGPS.Appearance.Options.UseBackColor = True
        Me.btnGPS.Appearance.Options.UseBorderColor = True
        Me.btnGPS.Appearance.Options.UseForeColor = True
        Me.btnGPS.ButtonColor = TMS.GUI.Control.buttonColor.Yellow
        Me.btnGPS.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnGPS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGPS.Location = New System.Drawing.Point(126, 179)
        Me.btnGPS.Margin = New System.Windows.Forms.Padding(6)
        Me.btnGPS.Name = "btnGPS"
        Me.btnGPS.Size = New System.Drawing.Size(106, 31)
        Me.btnGPS.TabIndex = 162
        Me.btnGPS.Text = "查看行驶线路"
        '
        'edtBaidu
        '
        Me.edtBaidu.Appearance.BackColor = System.Drawing.Color.Gold
        Me.edtBaidu.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.edtBaidu.Appearance.ForeColor = System.Drawing.Color.Black
        Me.edtBaidu.Appearance.Options.UseBackColor = True
        Me.edtBaidu.Appearance.Options.UseBorderColor = True
        Me.edtBaidu.Appearance.Options.UseForeColor = True
        Me.edtBaidu.ButtonColor = TMS.GUI.Control.buttonColor.Yellow
        Me.edtBaidu.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.edtBaidu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.edtBaidu.Location = New System.Drawing.Point(8, 179)
        Me.edtBaidu.Margin = New System.Windows.Forms.Padding(6)
        Me.edtBaidu.Name = "edtBaidu"
        Me.edtBaidu.Size = New System.Drawing.Size(106, 31)
        Me.edtBaidu.TabIndex = 162
        Me.edtBaidu.Text = "百度导航"
        '
        'btnDelSelect
        '
        Me.btnDelSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelSelect.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnDelSelect.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnDelSelect.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDelSelect.Appearance.Options.UseBackColor = True
        Me.btnDelSelect.Appearance.Options.UseBorderColor = True
        Me.btnDelSelect.Appearance.Options.UseForeColor = True
        Me.btnDelSelect.ButtonColor = TMS.GUI.Control.buttonColor.Silver
        Me.btnDelSelect.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnDelSelect.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDelSelect.Location = New System.Drawing.Point(1032, 46)
        Me.btnDelSelect.Margin = New System.Windows.Forms.Padding(6)
        Me.btnDelSelect.Name = "btnDelSelect"
        Me.btnDelSelect.Size = New System.Drawing.Size(124, 28)
        Me.btnDelSelect.TabIndex = 153
        Me.btnDelSelect.Text = "删除所选节点"
        '
        'btnAutoDel
        '
        Me.btnAutoDel.Appearance.BackColor = System.Drawing.Color.White
        Me.btnAutoDel.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnAutoDel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAutoDel.Appearance.Options.UseBackColor = True
        Me.btnAutoDel.Appearance.Options.UseBorderColor = True
        Me.btnAutoDel.Appearance.Options.UseForeColor = True
        Me.btnAutoDel.ButtonColor = TMS.GUI.Control.buttonColor.white
        Me.btnAutoDel.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnAutoDel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAutoDel.Location = New System.Drawing.Point(215, 46)
        Me.btnAutoDel.Margin = New System.Windows.Forms.Padding(6)
        Me.btnAutoDel.Name = "btnAutoDel"
        Me.btnAutoDel.Size = New System.Drawing.Size(119, 28)
        Me.btnAutoDel.TabIndex = 149
        Me.btnAutoDel.Text = "自动录入前段空放"
        '
        'btnInit
        '
        Me.btnInit.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.btnInit.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.btnInit.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnInit.Appearance.Options.UseBackColor = True
        Me.btnInit.Appearance.Options.UseBorderColor = True
        Me.btnInit.Appearance.Options.UseForeColor = True
        Me.btnInit.ButtonColor = TMS.GUI.Control.buttonColor.Green
        Me.btnInit.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnInit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnInit.Location = New System.Drawing.Point(97, 46)
        Me.btnInit.Margin = New System.Windows.Forms.Padding(6)
        Me.btnInit.Name = "btnInit"
        Me.btnInit.Size = New System.Drawing.Size(106, 28)
        Me.btnInit.TabIndex = 149
        Me.btnInit.Text = "初始化轨迹"
        '
        'CButton1
        '
        Me.CButton1.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton1.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton1.Appearance.Options.UseBackColor = True
        Me.CButton1.Appearance.Options.UseBorderColor = True
        Me.CButton1.Appearance.Options.UseForeColor = True
        Me.CButton1.ButtonColor = TMS.GUI.Control.buttonColor.white
        Me.CButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton1.Location = New System.Drawing.Point(464, 46)
        Me.CButton1.Margin = New System.Windows.Forms.Padding(6)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(106, 28)
        Me.CButton1.TabIndex = 151
        Me.CButton1.Text = "增加目的地空放"
        '
        'lblLine
        '
        Me.lblLine.Appearance.BackColor = System.Drawing.Color.HotPink
        Me.lblLine.Appearance.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lblLine.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblLine.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblLine.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblLine.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblLine.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.lblLine.Location = New System.Drawing.Point(8, 46)
        Me.lblLine.Name = "lblLine"
        Me.lblLine.Size = New System.Drawing.Size(80, 28)
        Me.lblLine.TabIndex = 156
        Me.lblLine.Text = "轨迹未连接"
        '
        'btnPol
        '
        Me.btnPol.Appearance.BackColor = System.Drawing.Color.White
        Me.btnPol.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnPol.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPol.Appearance.Options.UseBackColor = True
        Me.btnPol.Appearance.Options.UseBorderColor = True
        Me.btnPol.Appearance.Options.UseForeColor = True
        Me.btnPol.ButtonColor = TMS.GUI.Control.buttonColor.white
        Me.btnPol.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnPol.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPol.Location = New System.Drawing.Point(346, 46)
        Me.btnPol.Margin = New System.Windows.Forms.Padding(6)
        Me.btnPol.Name = "btnPol"
        Me.btnPol.Size = New System.Drawing.Size(106, 28)
        Me.btnPol.TabIndex = 150
        Me.btnPol.Text = "增加起始地空放"
        '
        'flpLine
        '
        Me.flpLine.AllowDrop = True
        Me.flpLine.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.flpLine.AutoScroll = True
        Me.flpLine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.flpLine.Location = New System.Drawing.Point(8, 83)
        Me.flpLine.Name = "flpLine"
        Me.flpLine.Size = New System.Drawing.Size(1148, 87)
        Me.flpLine.TabIndex = 152
        '
        'pageHui
        '
        Me.pageHui.Controls.Add(Me.CButton2)
        Me.pageHui.Controls.Add(Me.grdHui)
        Me.pageHui.Name = "pageHui"
        Me.pageHui.Size = New System.Drawing.Size(1171, 396)
        Me.pageHui.Text = "回单"
        '
        'CButton2
        '
        Me.CButton2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CButton2.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton2.Appearance.Options.UseBackColor = True
        Me.CButton2.Appearance.Options.UseBorderColor = True
        Me.CButton2.Appearance.Options.UseForeColor = True
        Me.CButton2.ButtonColor = TMS.GUI.Control.buttonColor.Blue
        Me.CButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton2.Location = New System.Drawing.Point(24, 28)
        Me.CButton2.Name = "CButton2"
        Me.CButton2.Size = New System.Drawing.Size(114, 30)
        Me.CButton2.TabIndex = 3
        Me.CButton2.Text = "重新加载"
        '
        'grdHui
        '
        Me.grdHui.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdHui.BizType = "派车单回单"
        Me.grdHui.CanExport = True
        Me.grdHui.CanF1Copy = False
        Me.grdHui.CanPrint = False
        Me.grdHui.Location = New System.Drawing.Point(12, 76)
        Me.grdHui.MainView = Me.GridView3
        Me.grdHui.Name = "grdHui"
        Me.grdHui.QuickUpdateView = False
        Me.grdHui.RowStyleField = ""
        Me.grdHui.ShowOdd = True
        Me.grdHui.ShowRowNumber = True
        Me.grdHui.Size = New System.Drawing.Size(1139, 303)
        Me.grdHui.TabIndex = 2
        Me.grdHui.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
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
        Me.GridView3.GridControl = Me.grdHui
        Me.GridView3.GroupRowHeight = 28
        Me.GridView3.IndicatorWidth = 40
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsBehavior.Editable = False
        Me.GridView3.OptionsPrint.AutoWidth = False
        Me.GridView3.OptionsView.ColumnAutoWidth = False
        Me.GridView3.OptionsView.EnableAppearanceOddRow = True
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.RowHeight = 28
        '
        'pageZhuan
        '
        Me.pageZhuan.Controls.Add(Me.CButton6)
        Me.pageZhuan.Controls.Add(Me.CButton5)
        Me.pageZhuan.Controls.Add(Me.grdCarZhuan)
        Me.pageZhuan.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.pageZhuan.Name = "pageZhuan"
        Me.pageZhuan.Size = New System.Drawing.Size(1171, 396)
        Me.pageZhuan.Text = "分拨转运"
        '
        'CButton6
        '
        Me.CButton6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CButton6.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton6.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton6.Appearance.Options.UseBackColor = True
        Me.CButton6.Appearance.Options.UseBorderColor = True
        Me.CButton6.Appearance.Options.UseForeColor = True
        Me.CButton6.ButtonColor = TMS.GUI.Control.buttonColor.white
        Me.CButton6.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton6.Location = New System.Drawing.Point(1054, 28)
        Me.CButton6.Name = "CButton6"
        Me.CButton6.Size = New System.Drawing.Size(93, 30)
        Me.CButton6.TabIndex = 2
        Me.CButton6.Text = "撤销转运"
        '
        'CButton5
        '
        Me.CButton5.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton5.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton5.Appearance.Options.UseBackColor = True
        Me.CButton5.Appearance.Options.UseBorderColor = True
        Me.CButton5.Appearance.Options.UseForeColor = True
        Me.CButton5.ButtonColor = TMS.GUI.Control.buttonColor.white
        Me.CButton5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton5.Location = New System.Drawing.Point(24, 28)
        Me.CButton5.Name = "CButton5"
        Me.CButton5.Size = New System.Drawing.Size(114, 30)
        Me.CButton5.TabIndex = 1
        Me.CButton5.Text = "重新加载"
        '
        'grdCarZhuan
        '
        Me.grdCarZhuan.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdCarZhuan.BizType = "派车单转运明细"
        Me.grdCarZhuan.CanExport = True
        Me.grdCarZhuan.CanF1Copy = False
        Me.grdCarZhuan.CanPrint = False
        Me.grdCarZhuan.Location = New System.Drawing.Point(13, 79)
        Me.grdCarZhuan.MainView = Me.grvCar2
        Me.grdCarZhuan.Name = "grdCarZhuan"
        Me.grdCarZhuan.QuickUpdateView = False
        Me.grdCarZhuan.RowStyleField = ""
        Me.grdCarZhuan.ShowOdd = True
        Me.grdCarZhuan.ShowRowNumber = True
        Me.grdCarZhuan.Size = New System.Drawing.Size(1143, 305)
        Me.grdCarZhuan.TabIndex = 0
        Me.grdCarZhuan.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvCar2})
        '
        'grvCar2
        '
        Me.grvCar2.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvCar2.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grvCar2.Appearance.FocusedRow.Options.UseBackColor = True
        Me.grvCar2.Appearance.FocusedRow.Options.UseFont = True
        Me.grvCar2.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvCar2.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.grvCar2.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvCar2.Appearance.OddRow.Options.UseBackColor = True
        Me.grvCar2.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grvCar2.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.grvCar2.Appearance.Row.Options.UseFont = True
        Me.grvCar2.Appearance.Row.Options.UseForeColor = True
        Me.grvCar2.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvCar2.Appearance.SelectedRow.Options.UseBackColor = True
        Me.grvCar2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.grvCar2.GridControl = Me.grdCarZhuan
        Me.grvCar2.GroupRowHeight = 28
        Me.grvCar2.IndicatorWidth = 40
        Me.grvCar2.Name = "grvCar2"
        Me.grvCar2.OptionsBehavior.Editable = False
        Me.grvCar2.OptionsPrint.AutoWidth = False
        Me.grvCar2.OptionsView.ColumnAutoWidth = False
        Me.grvCar2.OptionsView.EnableAppearanceOddRow = True
        Me.grvCar2.OptionsView.ShowGroupPanel = False
        Me.grvCar2.RowHeight = 28
        '
        'pageSJJS
        '
        Me.pageSJJS.Controls.Add(Me.CButton7)
        Me.pageSJJS.Controls.Add(Me.grdCharge)
        Me.pageSJJS.Controls.Add(Me.LabelControl16)
        Me.pageSJJS.Controls.Add(Me.LabelControl18)
        Me.pageSJJS.Controls.Add(Me.LabelControl15)
        Me.pageSJJS.Controls.Add(Me.CTextEdit5)
        Me.pageSJJS.Controls.Add(Me.LabelControl10)
        Me.pageSJJS.Controls.Add(Me.CTextEdit4)
        Me.pageSJJS.Controls.Add(Me.LabelControl9)
        Me.pageSJJS.Controls.Add(Me.CTextEdit8)
        Me.pageSJJS.Controls.Add(Me.LabelControl17)
        Me.pageSJJS.Controls.Add(Me.CTextEdit9)
        Me.pageSJJS.Controls.Add(Me.LabelControl19)
        Me.pageSJJS.Controls.Add(Me.CTextEdit2)
        Me.pageSJJS.Controls.Add(Me.LabelControl6)
        Me.pageSJJS.Name = "pageSJJS"
        Me.pageSJJS.Size = New System.Drawing.Size(1171, 396)
        Me.pageSJJS.Text = "司机结算"
        '
        'CButton7
        '
        Me.CButton7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton7.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CButton7.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CButton7.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton7.Appearance.Options.UseBackColor = True
        Me.CButton7.Appearance.Options.UseBorderColor = True
        Me.CButton7.Appearance.Options.UseForeColor = True
        Me.CButton7.ButtonColor = TMS.GUI.Control.buttonColor.Blue
        Me.CButton7.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton7.Location = New System.Drawing.Point(20, 189)
        Me.CButton7.Margin = New System.Windows.Forms.Padding(6)
        Me.CButton7.Name = "CButton7"
        Me.CButton7.Size = New System.Drawing.Size(68, 27)
        Me.CButton7.TabIndex = 209
        Me.CButton7.Text = "刷新"
        '
        'grdCharge
        '
        Me.grdCharge.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdCharge.BizType = ""
        Me.grdCharge.CanExport = True
        Me.grdCharge.CanF1Copy = False
        Me.grdCharge.CanPrint = False
        Me.grdCharge.Location = New System.Drawing.Point(20, 237)
        Me.grdCharge.MainView = Me.GridView4
        Me.grdCharge.Name = "grdCharge"
        Me.grdCharge.QuickUpdateView = False
        Me.grdCharge.RowStyleField = ""
        Me.grdCharge.ShowOdd = True
        Me.grdCharge.ShowRowNumber = True
        Me.grdCharge.Size = New System.Drawing.Size(1123, 148)
        Me.grdCharge.TabIndex = 208
        Me.grdCharge.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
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
        Me.GridView4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn5, Me.GridColumn9, Me.GridColumn7, Me.GridColumn10, Me.GridColumn13, Me.GridColumn16, Me.GridColumn17, Me.GridColumn25, Me.GridColumn8})
        Me.GridView4.GridControl = Me.grdCharge
        Me.GridView4.GroupRowHeight = 28
        Me.GridView4.IndicatorWidth = 40
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsBehavior.Editable = False
        Me.GridView4.OptionsPrint.AutoWidth = False
        Me.GridView4.OptionsView.ColumnAutoWidth = False
        Me.GridView4.OptionsView.EnableAppearanceOddRow = True
        Me.GridView4.OptionsView.ShowFooter = True
        Me.GridView4.OptionsView.ShowGroupPanel = False
        Me.GridView4.OptionsView.ShowViewCaption = True
        Me.GridView4.RowHeight = 28
        Me.GridView4.ViewCaption = "报销明细"
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "项目名称"
        Me.GridColumn5.FieldName = "CHARGE_NAME"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count)})
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        Me.GridColumn5.Width = 110
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.Caption = "类型"
        Me.GridColumn9.FieldName = "MAIN_TYPE"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 2
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "金额"
        Me.GridColumn7.FieldName = "AMOUNT"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 1
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.Caption = "重载里程"
        Me.GridColumn10.FieldName = "METERS_Z"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 3
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.Caption = "空载里程"
        Me.GridColumn13.FieldName = "METERS_K"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 4
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn16.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn16.Caption = "油（升）"
        Me.GridColumn16.FieldName = "OIL"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 5
        '
        'GridColumn17
        '
        Me.GridColumn17.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn17.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn17.Caption = "天"
        Me.GridColumn17.FieldName = "DM_DAY"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 6
        '
        'GridColumn25
        '
        Me.GridColumn25.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn25.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn25.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn25.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn25.Caption = "目的地/经销店"
        Me.GridColumn25.FieldName = "DEL"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 7
        Me.GridColumn25.Width = 157
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "备注"
        Me.GridColumn8.FieldName = "REMARK"
        Me.GridColumn8.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Right
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 8
        Me.GridColumn8.Width = 311
        '
        'LabelControl16
        '
        Me.LabelControl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl16.LineVisible = True
        Me.LabelControl16.Location = New System.Drawing.Point(11, 11)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(1132, 19)
        Me.LabelControl16.TabIndex = 207
        Me.LabelControl16.Text = "费用报销"
        '
        'LabelControl18
        '
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl18.LineVisible = True
        Me.LabelControl18.Location = New System.Drawing.Point(11, 159)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(1132, 19)
        Me.LabelControl18.TabIndex = 207
        Me.LabelControl18.Text = "司机工资"
        '
        'LabelControl15
        '
        Me.LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl15.LineVisible = True
        Me.LabelControl15.Location = New System.Drawing.Point(11, 83)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(1132, 19)
        Me.LabelControl15.TabIndex = 207
        Me.LabelControl15.Text = "运单结算"
        '
        'CTextEdit5
        '
        Me.CTextEdit5.EnterMoveNextControl = True
        Me.CTextEdit5.Location = New System.Drawing.Point(320, 117)
        Me.CTextEdit5.Name = "CTextEdit5"
        Me.CTextEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit5.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit5.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit5.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit5.Properties.ReadOnly = True
        Me.CTextEdit5.Size = New System.Drawing.Size(106, 23)
        Me.CTextEdit5.TabIndex = 169
        Me.CTextEdit5.Tag = "IFM_JOB_TRANS.JS_STATUS"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(257, 121)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(48, 14)
        Me.LabelControl10.TabIndex = 170
        Me.LabelControl10.Text = "结算状态"
        '
        'CTextEdit4
        '
        Me.CTextEdit4.EnterMoveNextControl = True
        Me.CTextEdit4.Location = New System.Drawing.Point(542, 117)
        Me.CTextEdit4.Name = "CTextEdit4"
        Me.CTextEdit4.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit4.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit4.Properties.ReadOnly = True
        Me.CTextEdit4.Size = New System.Drawing.Size(185, 23)
        Me.CTextEdit4.TabIndex = 167
        Me.CTextEdit4.Tag = "IFM_JOB_TRANS.JS_DATE"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(479, 121)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(48, 14)
        Me.LabelControl9.TabIndex = 168
        Me.LabelControl9.Text = "结算时间"
        '
        'CTextEdit8
        '
        Me.CTextEdit8.EnterMoveNextControl = True
        Me.CTextEdit8.Location = New System.Drawing.Point(106, 42)
        Me.CTextEdit8.Name = "CTextEdit8"
        Me.CTextEdit8.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit8.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit8.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit8.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit8.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit8.Properties.ReadOnly = True
        Me.CTextEdit8.Size = New System.Drawing.Size(106, 23)
        Me.CTextEdit8.TabIndex = 161
        Me.CTextEdit8.Tag = "IFM_JOB_TRANS.APPROVE_STATUS"
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(35, 46)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(48, 14)
        Me.LabelControl17.TabIndex = 165
        Me.LabelControl17.Text = "审批状态"
        '
        'CTextEdit9
        '
        Me.CTextEdit9.EnterMoveNextControl = True
        Me.CTextEdit9.Location = New System.Drawing.Point(106, 194)
        Me.CTextEdit9.Name = "CTextEdit9"
        Me.CTextEdit9.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit9.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit9.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit9.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit9.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit9.Properties.ReadOnly = True
        Me.CTextEdit9.Size = New System.Drawing.Size(106, 23)
        Me.CTextEdit9.TabIndex = 161
        Me.CTextEdit9.Tag = "IFM_JOB_TRANS.DRIVER_MONTH"
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(43, 198)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(36, 14)
        Me.LabelControl19.TabIndex = 165
        Me.LabelControl19.Text = "结算月"
        '
        'CTextEdit2
        '
        Me.CTextEdit2.EnterMoveNextControl = True
        Me.CTextEdit2.Location = New System.Drawing.Point(106, 117)
        Me.CTextEdit2.Name = "CTextEdit2"
        Me.CTextEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit2.Properties.ReadOnly = True
        Me.CTextEdit2.Size = New System.Drawing.Size(106, 23)
        Me.CTextEdit2.TabIndex = 161
        Me.CTextEdit2.Tag = "IFM_JOB_TRANS.JS_BY"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(43, 121)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(36, 14)
        Me.LabelControl6.TabIndex = 165
        Me.LabelControl6.Text = "结算人"
        '
        'pageRemark
        '
        Me.pageRemark.Controls.Add(Me.edtRemark)
        Me.pageRemark.Controls.Add(Me.edtTihuoRemark)
        Me.pageRemark.Controls.Add(Me.Label4)
        Me.pageRemark.Controls.Add(Me.Label16)
        Me.pageRemark.Name = "pageRemark"
        Me.pageRemark.Size = New System.Drawing.Size(1171, 396)
        Me.pageRemark.Text = "备注"
        '
        'edtRemark
        '
        Me.edtRemark.Location = New System.Drawing.Point(100, 153)
        Me.edtRemark.Name = "edtRemark"
        Me.edtRemark.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtRemark.Properties.Appearance.Options.UseForeColor = True
        Me.edtRemark.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtRemark.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtRemark.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtRemark.Size = New System.Drawing.Size(725, 116)
        Me.edtRemark.TabIndex = 161
        Me.edtRemark.Tag = "IFM_JOB_TRANS.REMARK"
        '
        'edtTihuoRemark
        '
        Me.edtTihuoRemark.Location = New System.Drawing.Point(100, 49)
        Me.edtTihuoRemark.Name = "edtTihuoRemark"
        Me.edtTihuoRemark.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtTihuoRemark.Properties.Appearance.Options.UseForeColor = True
        Me.edtTihuoRemark.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtTihuoRemark.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtTihuoRemark.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtTihuoRemark.Size = New System.Drawing.Size(725, 74)
        Me.edtTihuoRemark.TabIndex = 161
        Me.edtTihuoRemark.Tag = "IFM_JOB_TRANS.METERS_PLUS_REMARK"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(20, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 14)
        Me.Label4.TabIndex = 79
        Me.Label4.Text = "提货备注"
        '
        'LinkLabel19
        '
        Me.LinkLabel19.AutoSize = True
        Me.LinkLabel19.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel19.Location = New System.Drawing.Point(245, 40)
        Me.LinkLabel19.Name = "LinkLabel19"
        Me.LinkLabel19.Size = New System.Drawing.Size(68, 17)
        Me.LinkLabel19.TabIndex = 151
        Me.LinkLabel19.TabStop = True
        Me.LinkLabel19.Text = "选择承运人"
        '
        'CCheckEdit1
        '
        Me.CCheckEdit1.EnterMoveNextControl = True
        Me.CCheckEdit1.Location = New System.Drawing.Point(1113, 64)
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
        Me.chkAppSend.Location = New System.Drawing.Point(1113, 38)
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
        'btnSend
        '
        Me.btnSend.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSend.Appearance.BackColor = System.Drawing.Color.Gold
        Me.btnSend.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnSend.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSend.Appearance.Options.UseBackColor = True
        Me.btnSend.Appearance.Options.UseBorderColor = True
        Me.btnSend.Appearance.Options.UseForeColor = True
        Me.btnSend.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSend.ButtonColor = TMS.GUI.Control.buttonColor.Yellow
        Me.btnSend.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnSend.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSend.ImageLocation = DevExpress.XtraEditors.ImageLocation.NearText
        Me.btnSend.Location = New System.Drawing.Point(786, 645)
        Me.btnSend.Margin = New System.Windows.Forms.Padding(6)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(110, 35)
        Me.btnSend.TabIndex = 132
        Me.btnSend.Text = "发送至小程序"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(32, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 14)
        Me.Label3.TabIndex = 103
        Me.Label3.Text = "承运单位"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(884, 41)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(48, 14)
        Me.LabelControl4.TabIndex = 0
        Me.LabelControl4.Text = "业务类型"
        '
        'edtDriver
        '
        Me.edtDriver.EnterMoveNextControl = True
        Me.edtDriver.Location = New System.Drawing.Point(242, 64)
        Me.edtDriver.Name = "edtDriver"
        Me.edtDriver.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.edtDriver.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtDriver.Properties.Appearance.Options.UseBackColor = True
        Me.edtDriver.Properties.Appearance.Options.UseForeColor = True
        Me.edtDriver.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtDriver.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtDriver.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtDriver.Size = New System.Drawing.Size(82, 23)
        Me.edtDriver.TabIndex = 0
        Me.edtDriver.Tag = "IFM_JOB_TRANS.DRIVER"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(884, 66)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(48, 14)
        Me.LabelControl3.TabIndex = 23
        Me.LabelControl3.Text = "运输状态"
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
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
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
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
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
        Me.AlertControl1.FormLocation = DevExpress.XtraBars.Alerter.AlertFormLocation.BottomRight
        Me.AlertControl1.FormMaxCount = 3
        Me.AlertControl1.FormShowingEffect = DevExpress.XtraBars.Alerter.AlertFormShowingEffect.FadeIn
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.AlertControl1.ShowPinButton = False
        '
        'frmTransEdit
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.ClientSize = New System.Drawing.Size(1230, 704)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmTransEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "派车单详情"
        CType(Me.edtNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTruck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edt2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edt2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdCar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvCar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.edtJobtype.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTRANS_DATE.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTRANS_DATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtGROUP_NAME.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdOther, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.pageCar.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.pageLine.ResumeLayout(False)
        CType(Me.grdLine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvLine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pageHui.ResumeLayout(False)
        CType(Me.grdHui, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pageZhuan.ResumeLayout(False)
        CType(Me.grdCarZhuan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvCar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pageSJJS.ResumeLayout(False)
        Me.pageSJJS.PerformLayout()
        CType(Me.grdCharge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pageRemark.ResumeLayout(False)
        Me.pageRemark.PerformLayout()
        CType(Me.edtRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTihuoRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAppSend.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDriver.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
