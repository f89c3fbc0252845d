Partial Class frmDamageEdit
    Inherits TMS.GUI.Control.CBaseForm

    'NOTE: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CTextEdit6 = New TMS.GUI.Control.CTextEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.edtTruck = New TMS.GUI.Control.CTextEdit()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnSave = New TMS.GUI.Control.CSaveButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.edtMeters = New TMS.GUI.Control.CTextEdit()
        Me.btnClose = New TMS.GUI.Control.CCloseButton()
        Me.CTextEdit1 = New TMS.GUI.Control.CTextEdit()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CTextEdit2 = New TMS.GUI.Control.CTextEdit()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CTextEdit3 = New TMS.GUI.Control.CTextEdit()
        Me.CTextEdit5 = New TMS.GUI.Control.CTextEdit()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CTextEdit7 = New TMS.GUI.Control.CTextEdit()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CTextEdit11 = New TMS.GUI.Control.CTextEdit()
        Me.CDateEdit1 = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.btnPrint = New TMS.GUI.Control.CPrintButton()
        Me.CButton2 = New TMS.GUI.Control.CButton()
        Me.cm = New System.Windows.Forms.ContextMenu()
        Me.miLook = New System.Windows.Forms.MenuItem()
        Me.miMenul = New System.Windows.Forms.MenuItem()
        Me.btnAttachment = New TMS.GUI.Control.CDropDownButton()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.edtDAMAGE_ID = New TMS.GUI.Control.CTextEdit()
        Me.edtamount = New TMS.GUI.Control.CTextEdit()
        Me.edtApply = New TMS.GUI.Control.CTextEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.grdJZ = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnDelHX = New TMS.GUI.Control.CButton()
        Me.btnAddHX = New TMS.GUI.Control.CButton()
        Me.CTextEdit34 = New TMS.GUI.Control.CTextEdit()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.edtChae = New TMS.GUI.Control.CTextEdit()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.edtFujia1 = New TMS.GUI.Control.CTextEdit()
        Me.lblDM1 = New System.Windows.Forms.Label()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CComboBoxEdit16 = New TMS.GUI.Control.CComboBoxEdit()
        Me.XtraTabControl3 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.edt92 = New TMS.GUI.Control.CTextEdit()
        Me.lb92 = New System.Windows.Forms.Label()
        Me.edt91 = New TMS.GUI.Control.CTextEdit()
        Me.lb91 = New System.Windows.Forms.Label()
        Me.edtKaoheDriver = New TMS.GUI.Control.CTextEdit()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.edtfujia2 = New TMS.GUI.Control.CTextEdit()
        Me.lblDM2 = New System.Windows.Forms.Label()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.CTextEdit10 = New TMS.GUI.Control.CTextEdit()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.edtBaoxianHui = New TMS.GUI.Control.CTextEdit()
        Me.edtMaichu = New TMS.GUI.Control.CTextEdit()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.edtFakuan = New TMS.GUI.Control.CTextEdit()
        Me.edtkaohe = New TMS.GUI.Control.CTextEdit()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.CTextEdit39 = New TMS.GUI.Control.CTextEdit()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.CTextEdit18 = New TMS.GUI.Control.CTextEdit()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.edtHuikAmount = New TMS.GUI.Control.CTextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.edtZaAmount = New TMS.GUI.Control.CTextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.CButton17 = New TMS.GUI.Control.CButton()
        Me.CButton16 = New TMS.GUI.Control.CButton()
        Me.CButton3 = New TMS.GUI.Control.CButton()
        Me.grdHuikuan = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CButton1 = New TMS.GUI.Control.CButton()
        Me.XtraTabPage8 = New DevExpress.XtraTab.XtraTabPage()
        Me.CButton7 = New TMS.GUI.Control.CButton()
        Me.grdZa = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CButton8 = New TMS.GUI.Control.CButton()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.CTextEdit26 = New TMS.GUI.Control.CTextEdit()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.CTextEdit20 = New TMS.GUI.Control.CTextEdit()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.CTextEdit25 = New TMS.GUI.Control.CTextEdit()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.CTextEdit23 = New TMS.GUI.Control.CTextEdit()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.CTextEdit24 = New TMS.GUI.Control.CTextEdit()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.edtCF = New TMS.GUI.Control.CTextEdit()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.edtCK = New TMS.GUI.Control.CTextEdit()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.CTextEdit21 = New TMS.GUI.Control.CTextEdit()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.CTextEdit4 = New TMS.GUI.Control.CTextEdit()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.CComboBoxEdit2 = New TMS.GUI.Control.CComboBoxEdit()
        Me.edtDmgModel = New TMS.GUI.Control.CComboBoxEdit()
        Me.edtFindPlace = New TMS.GUI.Control.CComboBoxEdit()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.CComboBoxEdit8 = New TMS.GUI.Control.CComboBoxEdit()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.CTextEdit43 = New TMS.GUI.Control.CTextEdit()
        Me.CComboBoxEdit1 = New TMS.GUI.Control.CComboBoxEdit()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.CTextEdit44 = New TMS.GUI.Control.CTextEdit()
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage()
        Me.CTextEdit22 = New TMS.GUI.Control.CTextEdit()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.CTextEdit19 = New TMS.GUI.Control.CTextEdit()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.CTextEdit31 = New TMS.GUI.Control.CTextEdit()
        Me.CComboBoxEdit7 = New TMS.GUI.Control.CComboBoxEdit()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.CComboBoxEdit14 = New TMS.GUI.Control.CComboBoxEdit()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.CComboBoxEdit3 = New TMS.GUI.Control.CComboBoxEdit()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.CDateEdit5 = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.Label85 = New System.Windows.Forms.Label()
        Me.CTextEdit56 = New TMS.GUI.Control.CTextEdit()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.CTextEdit14 = New TMS.GUI.Control.CTextEdit()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.CTextEdit29 = New TMS.GUI.Control.CTextEdit()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.CTextEdit28 = New TMS.GUI.Control.CTextEdit()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CTextEdit37 = New TMS.GUI.Control.CTextEdit()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.pageOther = New DevExpress.XtraTab.XtraTabPage()
        Me.CButton21 = New TMS.GUI.Control.CButton()
        Me.CButton20 = New TMS.GUI.Control.CButton()
        Me.grdOther = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CTextEdit46 = New TMS.GUI.Control.CTextEdit()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.edtSjMonth = New TMS.GUI.Control.CTextEdit()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.edtCLJD = New TMS.GUI.Control.CComboBoxEdit()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.edtRemark = New TMS.GUI.Control.CTextEdit()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.btnImage = New TMS.GUI.Control.CButton()
        Me.pic5 = New DevExpress.XtraEditors.PictureEdit()
        Me.pic4 = New DevExpress.XtraEditors.PictureEdit()
        Me.pic3 = New DevExpress.XtraEditors.PictureEdit()
        Me.pic2 = New DevExpress.XtraEditors.PictureEdit()
        Me.pic1 = New DevExpress.XtraEditors.PictureEdit()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.pic6 = New DevExpress.XtraEditors.PictureEdit()
        Me.bgwPic = New System.ComponentModel.BackgroundWorker()
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.CTextEdit38 = New TMS.GUI.Control.CTextEdit()
        Me.btnBackCreateBy = New TMS.GUI.Control.CButton()
        Me.CButton12 = New TMS.GUI.Control.CButton()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.CTextEdit45 = New TMS.GUI.Control.CTextEdit()
        Me.CTextEdit42 = New TMS.GUI.Control.CTextEdit()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.CMemoEdit1 = New TMS.GUI.Control.CMemoEdit()
        Me.btnK6 = New TMS.GUI.Control.CButton()
        Me.btnK5 = New TMS.GUI.Control.CButton()
        Me.btnK4 = New TMS.GUI.Control.CButton()
        Me.btnK3 = New TMS.GUI.Control.CButton()
        Me.CTextEdit36 = New TMS.GUI.Control.CTextEdit()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.CTextEdit41 = New TMS.GUI.Control.CTextEdit()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.CTextEdit35 = New TMS.GUI.Control.CTextEdit()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.CTextEdit33 = New TMS.GUI.Control.CTextEdit()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.btnK2 = New TMS.GUI.Control.CButton()
        Me.CButton6 = New TMS.GUI.Control.CButton()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.CButton5 = New TMS.GUI.Control.CButton()
        Me.CButton4 = New TMS.GUI.Control.CButton()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.CTextEdit32 = New TMS.GUI.Control.CTextEdit()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.edtNextUser = New TMS.GUI.Control.CComboBoxEdit()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.CTextEdit40 = New TMS.GUI.Control.CTextEdit()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.XtraTabPage9 = New DevExpress.XtraTab.XtraTabPage()
        Me.grdLog = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.CButton14 = New TMS.GUI.Control.CButton()
        Me.CButton15 = New TMS.GUI.Control.CButton()
        Me.CButton11 = New TMS.GUI.Control.CButton()
        Me.CButton13 = New TMS.GUI.Control.CButton()
        Me.CButton10 = New TMS.GUI.Control.CButton()
        Me.CButton9 = New TMS.GUI.Control.CButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CTextEdit17 = New TMS.GUI.Control.CTextEdit()
        Me.CTextEdit16 = New TMS.GUI.Control.CTextEdit()
        Me.CTextEdit15 = New TMS.GUI.Control.CTextEdit()
        Me.CTextEdit13 = New TMS.GUI.Control.CTextEdit()
        Me.CTextEdit9 = New TMS.GUI.Control.CTextEdit()
        Me.CTextEdit8 = New TMS.GUI.Control.CTextEdit()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.CButton19 = New TMS.GUI.Control.CButton()
        Me.btnConfirm = New TMS.GUI.Control.CButton()
        Me.CTextEdit48 = New TMS.GUI.Control.CTextEdit()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.CTextEdit12 = New TMS.GUI.Control.CTextEdit()
        Me.CButton18 = New TMS.GUI.Control.CButton()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerBottom = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.btnBack = New TMS.GUI.Control.CButton()
        Me.CButton28 = New TMS.GUI.Control.CButton()
        Me.CButton27 = New TMS.GUI.Control.CButton()
        Me.btnReject = New TMS.GUI.Control.CButton()
        Me.grdApproved = New TMS.GUI.Control.CGridControl(Me.components)
        Me.grvApproved = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn48 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn49 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn51 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn52 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn53 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn54 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn55 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn57 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn58 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn59 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.GridColumn56 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnApprove = New TMS.GUI.Control.CButton()
        Me.CButton24 = New TMS.GUI.Control.CButton()
        Me.CButton23 = New TMS.GUI.Control.CButton()
        Me.CButton22 = New TMS.GUI.Control.CButton()
        Me.grdJS = New TMS.GUI.Control.CGridControl(Me.components)
        Me.grvJS = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        CType(Me.CTextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTruck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtMeters.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDAMAGE_ID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtamount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtApply.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdJZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit34.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtChae.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtFujia1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.CComboBoxEdit16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl3.SuspendLayout()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.edt92.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edt91.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtKaoheDriver.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtfujia2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtBaoxianHui.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtMaichu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtFakuan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtkaohe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit39.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.CTextEdit18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtHuikAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtZaAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage6.SuspendLayout()
        CType(Me.grdHuikuan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage8.SuspendLayout()
        CType(Me.grdZa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.CTextEdit26.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit25.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit23.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit24.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.CTextEdit21.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDmgModel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtFindPlace.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CComboBoxEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit43.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit44.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage7.SuspendLayout()
        CType(Me.CTextEdit22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit19.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit31.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CComboBoxEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CComboBoxEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CComboBoxEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit5.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit56.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit29.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit28.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit37.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pageOther.SuspendLayout()
        CType(Me.grdOther, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit46.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtSjMonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCLJD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.CTextEdit38.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit45.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit42.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit36.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit41.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit35.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit33.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit32.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtNextUser.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.CTextEdit40.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage9.SuspendLayout()
        CType(Me.grdLog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.CTextEdit17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit48.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerBottom.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.grdApproved, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvApproved, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdJS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvJS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(286, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 21)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "质损时间"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(15, 114)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 21)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "起运地"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(286, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 21)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "责任所属公司"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit6
        '
        Me.CTextEdit6.EnterMoveNextControl = True
        Me.CTextEdit6.Location = New System.Drawing.Point(399, 59)
        Me.CTextEdit6.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit6.Name = "CTextEdit6"
        Me.CTextEdit6.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit6.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit6.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit6.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CTextEdit6.Properties.ReadOnly = True
        Me.CTextEdit6.Size = New System.Drawing.Size(160, 23)
        Me.CTextEdit6.TabIndex = 3
        Me.CTextEdit6.Tag = "IFM_DAMAGE.TRAILER_NO"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(291, 61)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 21)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "车牌号"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtTruck
        '
        Me.edtTruck.EnterMoveNextControl = True
        Me.edtTruck.Location = New System.Drawing.Point(399, 112)
        Me.edtTruck.Margin = New System.Windows.Forms.Padding(2)
        Me.edtTruck.Name = "edtTruck"
        Me.edtTruck.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtTruck.Properties.Appearance.Options.UseForeColor = True
        Me.edtTruck.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtTruck.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtTruck.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.edtTruck.Properties.ReadOnly = True
        Me.edtTruck.Size = New System.Drawing.Size(160, 23)
        Me.edtTruck.TabIndex = 9
        Me.edtTruck.Tag = "IFM_DAMAGE.CAR_DEL"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(291, 114)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 21)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "目的地"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSave
        '
        Me.btnSave.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.btnSave.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.btnSave.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnSave.Appearance.Options.UseBackColor = True
        Me.btnSave.Appearance.Options.UseBorderColor = True
        Me.btnSave.Appearance.Options.UseForeColor = True
        Me.btnSave.ButtonColor = TMS.GUI.Control.buttonColor.Green
        Me.btnSave.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnSave.Location = New System.Drawing.Point(1073, 732)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(80, 30)
        Me.btnSave.TabIndex = 39
        Me.btnSave.Text = "保存(&S)"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(15, 87)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 21)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "车型"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtMeters
        '
        Me.edtMeters.EnterMoveNextControl = True
        Me.edtMeters.Location = New System.Drawing.Point(123, 85)
        Me.edtMeters.Margin = New System.Windows.Forms.Padding(2)
        Me.edtMeters.Name = "edtMeters"
        Me.edtMeters.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtMeters.Properties.Appearance.Options.UseForeColor = True
        Me.edtMeters.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtMeters.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtMeters.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.edtMeters.Properties.ReadOnly = True
        Me.edtMeters.Size = New System.Drawing.Size(160, 23)
        Me.edtMeters.TabIndex = 10
        Me.edtMeters.Tag = "IFM_DAMAGE.CAR_MODEL"
        '
        'btnClose
        '
        Me.btnClose.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnClose.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnClose.Appearance.Options.UseBackColor = True
        Me.btnClose.Appearance.Options.UseBorderColor = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.ButtonColor = TMS.GUI.Control.buttonColor.Black
        Me.btnClose.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnClose.Location = New System.Drawing.Point(1163, 732)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(80, 30)
        Me.btnClose.TabIndex = 40
        Me.btnClose.Text = "关闭(&C)"
        '
        'CTextEdit1
        '
        Me.CTextEdit1.EnterMoveNextControl = True
        Me.CTextEdit1.Location = New System.Drawing.Point(123, 59)
        Me.CTextEdit1.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit1.Name = "CTextEdit1"
        Me.CTextEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CTextEdit1.Properties.ReadOnly = True
        Me.CTextEdit1.Size = New System.Drawing.Size(160, 23)
        Me.CTextEdit1.TabIndex = 2
        Me.CTextEdit1.Tag = "IFM_DAMAGE.CAR_BRAND"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(15, 61)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 21)
        Me.Label15.TabIndex = 52
        Me.Label15.Text = "品牌"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label17.Location = New System.Drawing.Point(291, 87)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 21)
        Me.Label17.TabIndex = 52
        Me.Label17.Text = "司机"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit2
        '
        Me.CTextEdit2.EnterMoveNextControl = True
        Me.CTextEdit2.Location = New System.Drawing.Point(399, 85)
        Me.CTextEdit2.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit2.Name = "CTextEdit2"
        Me.CTextEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CTextEdit2.Properties.ReadOnly = True
        Me.CTextEdit2.Size = New System.Drawing.Size(160, 23)
        Me.CTextEdit2.TabIndex = 5
        Me.CTextEdit2.Tag = "IFM_DAMAGE.DRIVER"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(18, 11)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 21)
        Me.Label18.TabIndex = 52
        Me.Label18.Text = "发现/发生地"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit3
        '
        Me.CTextEdit3.EnterMoveNextControl = True
        Me.CTextEdit3.Location = New System.Drawing.Point(126, 9)
        Me.CTextEdit3.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit3.Name = "CTextEdit3"
        Me.CTextEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CTextEdit3.Size = New System.Drawing.Size(160, 23)
        Me.CTextEdit3.TabIndex = 6
        Me.CTextEdit3.Tag = "IFM_DAMAGE.DAMAGE_PLACE"
        '
        'CTextEdit5
        '
        Me.CTextEdit5.EnterMoveNextControl = True
        Me.CTextEdit5.Location = New System.Drawing.Point(123, 33)
        Me.CTextEdit5.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit5.Name = "CTextEdit5"
        Me.CTextEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit5.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit5.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit5.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CTextEdit5.Properties.ReadOnly = True
        Me.CTextEdit5.Size = New System.Drawing.Size(160, 23)
        Me.CTextEdit5.TabIndex = 14
        Me.CTextEdit5.Tag = "IFM_DAMAGE.CAR_VIN"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(15, 35)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 21)
        Me.Label19.TabIndex = 54
        Me.Label19.Text = "车架号"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit7
        '
        Me.CTextEdit7.EnterMoveNextControl = True
        Me.CTextEdit7.Location = New System.Drawing.Point(126, 63)
        Me.CTextEdit7.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit7.Name = "CTextEdit7"
        Me.CTextEdit7.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit7.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit7.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit7.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit7.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CTextEdit7.Size = New System.Drawing.Size(160, 23)
        Me.CTextEdit7.TabIndex = 13
        Me.CTextEdit7.Tag = "IFM_DAMAGE.DAMAGE_DESC"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(18, 65)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 21)
        Me.Label20.TabIndex = 56
        Me.Label20.Text = "质损描述"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit11
        '
        Me.CTextEdit11.EnterMoveNextControl = True
        Me.CTextEdit11.Location = New System.Drawing.Point(123, 112)
        Me.CTextEdit11.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit11.Name = "CTextEdit11"
        Me.CTextEdit11.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit11.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit11.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit11.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit11.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CTextEdit11.Properties.ReadOnly = True
        Me.CTextEdit11.Size = New System.Drawing.Size(160, 23)
        Me.CTextEdit11.TabIndex = 5
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
    End Sub

End Class
