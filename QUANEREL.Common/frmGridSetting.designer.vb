Partial Class frmGridSetting
    Inherits TMS.GUI.Control.CBaseForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CSearchButton1 = New TMS.GUI.Control.CSearchButton()
        Me.CSaveButton2 = New TMS.GUI.Control.CSaveButton()
        Me.grdData = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoExEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CSearchButton2 = New TMS.GUI.Control.CSearchButton()
        Me.CSaveButton1 = New TMS.GUI.Control.CSaveButton()
        Me.CDeleteButton1 = New TMS.GUI.Control.CDeleteButton()
        Me.CAddButton1 = New TMS.GUI.Control.CAddButton()
        Me.grdData2 = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox3 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CSearchButton3 = New TMS.GUI.Control.CSearchButton()
        Me.CSaveButton3 = New TMS.GUI.Control.CSaveButton()
        Me.grdData3 = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoExEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.btnDownLoad = New TMS.GUI.Control.CButton()
        Me.btnUpload = New TMS.GUI.Control.CButton()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.btnNewConfirm = New DevExpress.XtraEditors.SimpleButton()
        Me.CDeleteButton2 = New TMS.GUI.Control.CDeleteButton()
        Me.CAddButton2 = New TMS.GUI.Control.CAddButton()
        Me.CSearchButton4 = New TMS.GUI.Control.CSearchButton()
        Me.edtTableName = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.grdData4 = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.repFieldType = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CSaveButton4 = New TMS.GUI.Control.CSaveButton()
        Me.CDeleteButton3 = New TMS.GUI.Control.CDeleteButton()
        Me.CAddButton3 = New TMS.GUI.Control.CAddButton()
        Me.CSearchButton5 = New TMS.GUI.Control.CSearchButton()
        Me.grdTable = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.CSaveButton5 = New TMS.GUI.Control.CSaveButton()
        Me.CAddButton4 = New TMS.GUI.Control.CAddButton()
        Me.CSearchButton6 = New TMS.GUI.Control.CSearchButton()
        Me.grdPriv = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemImageComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemCheckEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.CConfirmButton1 = New TMS.GUI.Control.CConfirmButton()
        Me.CSearchButton7 = New TMS.GUI.Control.CSearchButton()
        Me.grdWechatCharge = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView8 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.CDeleteButton5 = New TMS.GUI.Control.CDeleteButton()
        Me.CSearchButton9 = New TMS.GUI.Control.CSearchButton()
        Me.CSaveButton7 = New TMS.GUI.Control.CSaveButton()
        Me.CAddButton6 = New TMS.GUI.Control.CAddButton()
        Me.grdPlanSql = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView9 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoExEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.chkApprove = New TMS.GUI.Control.CCheckEdit()
        Me.chkAR = New TMS.GUI.Control.CCheckEdit()
        Me.lblLength = New System.Windows.Forms.Label()
        Me.CButton3 = New TMS.GUI.Control.CButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.chkRaolu = New TMS.GUI.Control.CCheckEdit()
        Me.edtInitSql = New TMS.GUI.Control.CMemoEdit()
        Me.CButton2 = New TMS.GUI.Control.CButton()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.CDeleteButton4 = New TMS.GUI.Control.CDeleteButton()
        Me.CSaveButton6 = New TMS.GUI.Control.CSaveButton()
        Me.CAddButton5 = New TMS.GUI.Control.CAddButton()
        Me.CSearchButton8 = New TMS.GUI.Control.CSearchButton()
        Me.grdReport = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView7 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemComboBox4 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.grdData2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.grdData3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.edtTableName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdData4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.repFieldType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.grdTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.grdPriv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.grdWechatCharge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        CType(Me.grdPlanSql, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.chkApprove.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkRaolu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtInitSql.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        CType(Me.grdReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Location = New System.Drawing.Point(3, 23)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1085, 591)
        Me.TabControl1.TabIndex = 10
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.CSearchButton1)
        Me.TabPage1.Controls.Add(Me.CSaveButton2)
        Me.TabPage1.Controls.Add(Me.grdData)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1077, 561)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "表格设置"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(524, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 17)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "{slimit} : 搜索条件" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(264, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(217, 51)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "[user] : '用户中文名'" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[user_privilege] : '用户名(管理员权限)'" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[group_name] : '本公司简称'" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'CSearchButton1
        '
        Me.CSearchButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSearchButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSearchButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSearchButton1.Appearance.Options.UseBackColor = True
        Me.CSearchButton1.Appearance.Options.UseBorderColor = True
        Me.CSearchButton1.Appearance.Options.UseForeColor = True
        Me.CSearchButton1.ButtonColor = TMS.GUI.Control.buttonColor.Primary
        Me.CSearchButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CSearchButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSearchButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CSearchButton1.Location = New System.Drawing.Point(22, 23)
        Me.CSearchButton1.Name = "CSearchButton1"
        Me.CSearchButton1.Size = New System.Drawing.Size(80, 30)
        Me.CSearchButton1.TabIndex = 16
        Me.CSearchButton1.Text = "检索(&F)"
        '
        'CSaveButton2
        '
        Me.CSaveButton2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSaveButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSaveButton2.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSaveButton2.Appearance.Options.UseBackColor = True
        Me.CSaveButton2.Appearance.Options.UseBorderColor = True
        Me.CSaveButton2.Appearance.Options.UseForeColor = True
        Me.CSaveButton2.ButtonColor = TMS.GUI.Control.buttonColor.Primary
        Me.CSaveButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CSaveButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSaveButton2.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CSaveButton2.Location = New System.Drawing.Point(108, 23)
        Me.CSaveButton2.Name = "CSaveButton2"
        Me.CSaveButton2.Size = New System.Drawing.Size(80, 30)
        Me.CSaveButton2.TabIndex = 15
        Me.CSaveButton2.Text = "保存(&S)"
        '
        'grdData
        '
        Me.grdData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdData.BizType = ""
        Me.grdData.CanExport = True
        Me.grdData.CanF1Copy = False
        Me.grdData.CanPrint = False
        Me.grdData.Location = New System.Drawing.Point(6, 72)
        Me.grdData.MainView = Me.GridView1
        Me.grdData.Name = "grdData"
        Me.grdData.QuickUpdateView = False
        Me.grdData.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoExEdit1, Me.RepositoryItemMemoEdit1, Me.RepositoryItemCheckEdit1, Me.RepositoryItemMemoExEdit3})
        Me.grdData.ShowRowNumber = True
        Me.grdData.Size = New System.Drawing.Size(1065, 483)
        Me.grdData.TabIndex = 12
        Me.grdData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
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
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn20, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7})
        Me.GridView1.GridControl = Me.grdData
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.IndicatorWidth = 40
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsFind.AlwaysVisible = True
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 28
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "类型"
        Me.GridColumn1.FieldName = "BIZ_TYPE"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 189
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "SQL"
        Me.GridColumn2.ColumnEdit = Me.RepositoryItemMemoExEdit1
        Me.GridColumn2.FieldName = "BIZ_SQL"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        Me.GridColumn2.Width = 163
        '
        'RepositoryItemMemoExEdit1
        '
        Me.RepositoryItemMemoExEdit1.AutoHeight = False
        Me.RepositoryItemMemoExEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        Me.RepositoryItemMemoExEdit1.PopupFormSize = New System.Drawing.Size(500, 400)
        Me.RepositoryItemMemoExEdit1.ShowIcon = False
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "SQL2"
        Me.GridColumn20.ColumnEdit = Me.RepositoryItemMemoExEdit1
        Me.GridColumn20.FieldName = "BIZ_SQL2"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 3
        Me.GridColumn20.Width = 142
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "支持表格"
        Me.GridColumn3.ColumnEdit = Me.RepositoryItemMemoExEdit3
        Me.GridColumn3.FieldName = "BIZ_TABLE"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        Me.GridColumn3.Width = 101
        '
        'RepositoryItemMemoExEdit3
        '
        Me.RepositoryItemMemoExEdit3.AutoHeight = False
        Me.RepositoryItemMemoExEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit3.Name = "RepositoryItemMemoExEdit3"
        Me.RepositoryItemMemoExEdit3.PopupFormSize = New System.Drawing.Size(400, 200)
        Me.RepositoryItemMemoExEdit3.ShowIcon = False
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "自动宽度"
        Me.GridColumn4.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn4.FieldName = "AUTO_WIDTH"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 4
        Me.GridColumn4.Width = 79
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckEdit1.ValueChecked = CType(1, Decimal)
        Me.RepositoryItemCheckEdit1.ValueUnchecked = CType(0, Decimal)
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "显示页脚"
        Me.GridColumn5.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn5.FieldName = "SHOW_FOOTER"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 5
        Me.GridColumn5.Width = 79
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "显示标题"
        Me.GridColumn6.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn6.FieldName = "SHOW_CAPTION"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 6
        Me.GridColumn6.Width = 79
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "标题内容"
        Me.GridColumn7.FieldName = "VIEW_CAPTION"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 7
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.CSearchButton2)
        Me.TabPage2.Controls.Add(Me.CSaveButton1)
        Me.TabPage2.Controls.Add(Me.CDeleteButton1)
        Me.TabPage2.Controls.Add(Me.CAddButton1)
        Me.TabPage2.Controls.Add(Me.grdData2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1077, 561)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "字段设置"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(359, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(164, 17)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "设置可供选择的表格预设字段"
        '
        'CSearchButton2
        '
        Me.CSearchButton2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSearchButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSearchButton2.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSearchButton2.Appearance.Options.UseBackColor = True
        Me.CSearchButton2.Appearance.Options.UseBorderColor = True
        Me.CSearchButton2.Appearance.Options.UseForeColor = True
        Me.CSearchButton2.ButtonColor = TMS.GUI.Control.buttonColor.Primary
        Me.CSearchButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CSearchButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSearchButton2.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CSearchButton2.Location = New System.Drawing.Point(6, 11)
        Me.CSearchButton2.Name = "CSearchButton2"
        Me.CSearchButton2.Size = New System.Drawing.Size(80, 30)
        Me.CSearchButton2.TabIndex = 16
        Me.CSearchButton2.Text = "检索(&F)"
        '
        'CSaveButton1
        '
        Me.CSaveButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSaveButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSaveButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSaveButton1.Appearance.Options.UseBackColor = True
        Me.CSaveButton1.Appearance.Options.UseBorderColor = True
        Me.CSaveButton1.Appearance.Options.UseForeColor = True
        Me.CSaveButton1.ButtonColor = TMS.GUI.Control.buttonColor.Primary
        Me.CSaveButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CSaveButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSaveButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CSaveButton1.Location = New System.Drawing.Point(264, 11)
        Me.CSaveButton1.Name = "CSaveButton1"
        Me.CSaveButton1.Size = New System.Drawing.Size(80, 30)
        Me.CSaveButton1.TabIndex = 15
        Me.CSaveButton1.Text = "保存(&S)"
        '
        'CDeleteButton1
        '
        Me.CDeleteButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.CDeleteButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.CDeleteButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CDeleteButton1.Appearance.Options.UseBackColor = True
        Me.CDeleteButton1.Appearance.Options.UseBorderColor = True
        Me.CDeleteButton1.Appearance.Options.UseForeColor = True
        Me.CDeleteButton1.ButtonColor = TMS.GUI.Control.buttonColor.Dark
        Me.CDeleteButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CDeleteButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CDeleteButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CDeleteButton1.Location = New System.Drawing.Point(178, 11)
        Me.CDeleteButton1.Name = "CDeleteButton1"
        Me.CDeleteButton1.Size = New System.Drawing.Size(80, 30)
        Me.CDeleteButton1.TabIndex = 14
        Me.CDeleteButton1.Text = "删除(&D)"
        '
        'CAddButton1
        '
        Me.CAddButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CAddButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CAddButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CAddButton1.Appearance.Options.UseBackColor = True
        Me.CAddButton1.Appearance.Options.UseBorderColor = True
        Me.CAddButton1.Appearance.Options.UseForeColor = True
        Me.CAddButton1.ButtonColor = TMS.GUI.Control.buttonColor.Success
        Me.CAddButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CAddButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAddButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CAddButton1.Location = New System.Drawing.Point(92, 11)
        Me.CAddButton1.Name = "CAddButton1"
        Me.CAddButton1.Size = New System.Drawing.Size(80, 30)
        Me.CAddButton1.TabIndex = 13
        Me.CAddButton1.Text = "新增(&A)"
        '
        'grdData2
        '
        Me.grdData2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdData2.BizType = ""
        Me.grdData2.CanExport = True
        Me.grdData2.CanF1Copy = False
        Me.grdData2.CanPrint = False
        Me.grdData2.Location = New System.Drawing.Point(6, 47)
        Me.grdData2.MainView = Me.GridView2
        Me.grdData2.Name = "grdData2"
        Me.grdData2.QuickUpdateView = False
        Me.grdData2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox3})
        Me.grdData2.ShowRowNumber = True
        Me.grdData2.Size = New System.Drawing.Size(1065, 508)
        Me.grdData2.TabIndex = 12
        Me.grdData2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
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
        Me.GridView2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25})
        Me.GridView2.GridControl = Me.grdData2
        Me.GridView2.GroupRowHeight = 28
        Me.GridView2.IndicatorWidth = 40
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsNavigation.AutoFocusNewRow = True
        Me.GridView2.OptionsPrint.AutoWidth = False
        Me.GridView2.OptionsView.EnableAppearanceOddRow = True
        Me.GridView2.OptionsView.ShowAutoFilterRow = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.RowHeight = 28
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "ID"
        Me.GridColumn21.FieldName = "ORI_ID"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 0
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "字段中文名"
        Me.GridColumn22.FieldName = "COL_CAPTION"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 1
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "所属数据表"
        Me.GridColumn23.FieldName = "COL_TABLE"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 2
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "字段代码"
        Me.GridColumn24.FieldName = "COL_FIELD"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 3
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "数据类型"
        Me.GridColumn25.ColumnEdit = Me.RepositoryItemComboBox3
        Me.GridColumn25.FieldName = "DATA_TYPE"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 4
        '
        'RepositoryItemComboBox3
        '
        Me.RepositoryItemComboBox3.AutoHeight = False
        Me.RepositoryItemComboBox3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox3.Items.AddRange(New Object() {"文本", "日期", "小数"})
        Me.RepositoryItemComboBox3.Name = "RepositoryItemComboBox3"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.CSearchButton3)
        Me.TabPage3.Controls.Add(Me.CSaveButton3)
        Me.TabPage3.Controls.Add(Me.grdData3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1077, 561)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "小程序"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(198, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 17)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "小程序自定义字段项目"
        '
        'CSearchButton3
        '
        Me.CSearchButton3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSearchButton3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSearchButton3.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSearchButton3.Appearance.Options.UseBackColor = True
        Me.CSearchButton3.Appearance.Options.UseBorderColor = True
        Me.CSearchButton3.Appearance.Options.UseForeColor = True
        Me.CSearchButton3.ButtonColor = TMS.GUI.Control.buttonColor.Primary
        Me.CSearchButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CSearchButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSearchButton3.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CSearchButton3.Location = New System.Drawing.Point(6, 6)
        Me.CSearchButton3.Name = "CSearchButton3"
        Me.CSearchButton3.Size = New System.Drawing.Size(80, 30)
        Me.CSearchButton3.TabIndex = 17
        Me.CSearchButton3.Text = "检索(&F)"
        '
        'CSaveButton3
        '
        Me.CSaveButton3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSaveButton3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSaveButton3.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSaveButton3.Appearance.Options.UseBackColor = True
        Me.CSaveButton3.Appearance.Options.UseBorderColor = True
        Me.CSaveButton3.Appearance.Options.UseForeColor = True
        Me.CSaveButton3.ButtonColor = TMS.GUI.Control.buttonColor.Primary
        Me.CSaveButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CSaveButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSaveButton3.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CSaveButton3.Location = New System.Drawing.Point(92, 6)
        Me.CSaveButton3.Name = "CSaveButton3"
        Me.CSaveButton3.Size = New System.Drawing.Size(80, 30)
        Me.CSaveButton3.TabIndex = 16
        Me.CSaveButton3.Text = "保存(&S)"
        '
        'grdData3
        '
        Me.grdData3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdData3.BizType = ""
        Me.grdData3.CanExport = True
        Me.grdData3.CanF1Copy = False
        Me.grdData3.CanPrint = False
        Me.grdData3.Location = New System.Drawing.Point(6, 42)
        Me.grdData3.MainView = Me.GridView3
        Me.grdData3.Name = "grdData3"
        Me.grdData3.QuickUpdateView = False
        Me.grdData3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoExEdit2})
        Me.grdData3.ShowRowNumber = True
        Me.grdData3.Size = New System.Drawing.Size(1065, 518)
        Me.grdData3.TabIndex = 13
        Me.grdData3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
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
        Me.GridView3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn8, Me.GridColumn9})
        Me.GridView3.GridControl = Me.grdData3
        Me.GridView3.GroupRowHeight = 28
        Me.GridView3.IndicatorWidth = 40
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsPrint.AutoWidth = False
        Me.GridView3.OptionsView.EnableAppearanceOddRow = True
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.RowHeight = 28
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "INTER_TYPE"
        Me.GridColumn8.FieldName = "INTER_TYPE"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 0
        Me.GridColumn8.Width = 114
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "INTER_SQL"
        Me.GridColumn9.ColumnEdit = Me.RepositoryItemMemoExEdit2
        Me.GridColumn9.FieldName = "INTER_SQL"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 1
        Me.GridColumn9.Width = 694
        '
        'RepositoryItemMemoExEdit2
        '
        Me.RepositoryItemMemoExEdit2.AutoHeight = False
        Me.RepositoryItemMemoExEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit2.Name = "RepositoryItemMemoExEdit2"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.btnDownLoad)
        Me.TabPage4.Controls.Add(Me.btnUpload)
        Me.TabPage4.Controls.Add(Me.LinkLabel1)
        Me.TabPage4.Controls.Add(Me.btnNewConfirm)
        Me.TabPage4.Controls.Add(Me.CDeleteButton2)
        Me.TabPage4.Controls.Add(Me.CAddButton2)
        Me.TabPage4.Controls.Add(Me.CSearchButton4)
        Me.TabPage4.Controls.Add(Me.edtTableName)
        Me.TabPage4.Controls.Add(Me.grdData4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 26)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1077, 561)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "自定义字段"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'btnDownLoad
        '
        Me.btnDownLoad.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnDownLoad.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.btnDownLoad.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDownLoad.Appearance.Options.UseBackColor = True
        Me.btnDownLoad.Appearance.Options.UseBorderColor = True
        Me.btnDownLoad.Appearance.Options.UseForeColor = True
        Me.btnDownLoad.ButtonColor = TMS.GUI.Control.buttonColor.Default
        Me.btnDownLoad.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnDownLoad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDownLoad.Location = New System.Drawing.Point(567, 19)
        Me.btnDownLoad.Name = "btnDownLoad"
        Me.btnDownLoad.Size = New System.Drawing.Size(75, 23)
        Me.btnDownLoad.TabIndex = 23
        Me.btnDownLoad.Text = "下载"
        '
        'btnUpload
        '
        Me.btnUpload.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.btnUpload.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.btnUpload.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUpload.Appearance.Options.UseBackColor = True
        Me.btnUpload.Appearance.Options.UseBorderColor = True
        Me.btnUpload.Appearance.Options.UseForeColor = True
        Me.btnUpload.ButtonColor = TMS.GUI.Control.buttonColor.Default
        Me.btnUpload.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnUpload.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUpload.Location = New System.Drawing.Point(486, 19)
        Me.btnUpload.Name = "btnUpload"
        Me.btnUpload.Size = New System.Drawing.Size(75, 23)
        Me.btnUpload.TabIndex = 22
        Me.btnUpload.Text = "上传"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(17, 19)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(32, 17)
        Me.LinkLabel1.TabIndex = 21
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "刷新"
        '
        'btnNewConfirm
        '
        Me.btnNewConfirm.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnNewConfirm.Location = New System.Drawing.Point(401, 11)
        Me.btnNewConfirm.Name = "btnNewConfirm"
        Me.btnNewConfirm.Size = New System.Drawing.Size(79, 30)
        Me.btnNewConfirm.TabIndex = 20
        Me.btnNewConfirm.Text = "保存"
        '
        'CDeleteButton2
        '
        Me.CDeleteButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CDeleteButton2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.CDeleteButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.CDeleteButton2.Appearance.ForeColor = System.Drawing.Color.White
        Me.CDeleteButton2.Appearance.Options.UseBackColor = True
        Me.CDeleteButton2.Appearance.Options.UseBorderColor = True
        Me.CDeleteButton2.Appearance.Options.UseForeColor = True
        Me.CDeleteButton2.ButtonColor = TMS.GUI.Control.buttonColor.Dark
        Me.CDeleteButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CDeleteButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CDeleteButton2.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CDeleteButton2.Location = New System.Drawing.Point(978, 12)
        Me.CDeleteButton2.Name = "CDeleteButton2"
        Me.CDeleteButton2.Size = New System.Drawing.Size(80, 30)
        Me.CDeleteButton2.TabIndex = 19
        Me.CDeleteButton2.Text = "删除(&D)"
        '
        'CAddButton2
        '
        Me.CAddButton2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CAddButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CAddButton2.Appearance.ForeColor = System.Drawing.Color.White
        Me.CAddButton2.Appearance.Options.UseBackColor = True
        Me.CAddButton2.Appearance.Options.UseBorderColor = True
        Me.CAddButton2.Appearance.Options.UseForeColor = True
        Me.CAddButton2.ButtonColor = TMS.GUI.Control.buttonColor.Success
        Me.CAddButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CAddButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAddButton2.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CAddButton2.Location = New System.Drawing.Point(315, 11)
        Me.CAddButton2.Name = "CAddButton2"
        Me.CAddButton2.Size = New System.Drawing.Size(80, 30)
        Me.CAddButton2.TabIndex = 18
        Me.CAddButton2.Text = "新增(&A)"
        '
        'CSearchButton4
        '
        Me.CSearchButton4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSearchButton4.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSearchButton4.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSearchButton4.Appearance.Options.UseBackColor = True
        Me.CSearchButton4.Appearance.Options.UseBorderColor = True
        Me.CSearchButton4.Appearance.Options.UseForeColor = True
        Me.CSearchButton4.ButtonColor = TMS.GUI.Control.buttonColor.Primary
        Me.CSearchButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CSearchButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSearchButton4.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CSearchButton4.Location = New System.Drawing.Point(229, 11)
        Me.CSearchButton4.Name = "CSearchButton4"
        Me.CSearchButton4.Size = New System.Drawing.Size(80, 30)
        Me.CSearchButton4.TabIndex = 17
        Me.CSearchButton4.Text = "检索(&F)"
        '
        'edtTableName
        '
        Me.edtTableName.Location = New System.Drawing.Point(54, 16)
        Me.edtTableName.Name = "edtTableName"
        Me.edtTableName.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtTableName.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("小车信息表", "IFM_PRE_LIST", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("派车单主表", "IFM_JOB_TRANS", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("司机信息表", "S_DRIVER", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("车辆人员信息表", "IFM_TRUCK_DRIVER", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("车辆基础信息", "S_TRUCK", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("质损", "IFM_DAMAGE", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("车辆报销", "S_TRUCK_EXPENSE", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("运单线路", "IFM_TRANS_LINE", -1)})
        Me.edtTableName.Size = New System.Drawing.Size(159, 21)
        Me.edtTableName.TabIndex = 14
        '
        'grdData4
        '
        Me.grdData4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdData4.BizType = ""
        Me.grdData4.CanExport = True
        Me.grdData4.CanF1Copy = False
        Me.grdData4.CanPrint = False
        Me.grdData4.Location = New System.Drawing.Point(8, 52)
        Me.grdData4.MainView = Me.GridView4
        Me.grdData4.Name = "grdData4"
        Me.grdData4.QuickUpdateView = False
        Me.grdData4.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.repFieldType, Me.RepositoryItemCheckEdit2})
        Me.grdData4.ShowRowNumber = True
        Me.grdData4.Size = New System.Drawing.Size(1063, 508)
        Me.grdData4.TabIndex = 13
        Me.grdData4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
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
        Me.GridView4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn15, Me.GridColumn26, Me.GridColumn14, Me.GridColumn16, Me.GridColumn17, Me.GridColumn27, Me.GridColumn28, Me.GridColumn29, Me.GridColumn45, Me.GridColumn46})
        Me.GridView4.GridControl = Me.grdData4
        Me.GridView4.GroupRowHeight = 28
        Me.GridView4.IndicatorWidth = 40
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsPrint.AutoWidth = False
        Me.GridView4.OptionsView.EnableAppearanceOddRow = True
        Me.GridView4.OptionsView.ShowGroupPanel = False
        Me.GridView4.RowHeight = 28
        '
        'GridColumn10
        '
        Me.GridColumn10.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn10.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn10.Caption = "字段中文名"
        Me.GridColumn10.FieldName = "FIELD_NAME"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 0
        Me.GridColumn10.Width = 117
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn11.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn11.Caption = "字段代码"
        Me.GridColumn11.FieldName = "FIELD_CODE"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 1
        Me.GridColumn11.Width = 117
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn12.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn12.Caption = "字段类型"
        Me.GridColumn12.ColumnEdit = Me.repFieldType
        Me.GridColumn12.FieldName = "FIELD_TYPE"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 2
        Me.GridColumn12.Width = 109
        '
        'repFieldType
        '
        Me.repFieldType.AutoHeight = False
        Me.repFieldType.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.repFieldType.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("字符串", "varchar2", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("数字", "number", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("日期", "date", -1)})
        Me.repFieldType.Name = "repFieldType"
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn13.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn13.Caption = "长度"
        Me.GridColumn13.FieldName = "FIELD_LENGTH"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 3
        Me.GridColumn13.Width = 73
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.Caption = "所属数据表"
        Me.GridColumn15.FieldName = "FIELD_TABLE"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 4
        Me.GridColumn15.Width = 97
        '
        'GridColumn26
        '
        Me.GridColumn26.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn26.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn26.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn26.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn26.Caption = "成本"
        Me.GridColumn26.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.GridColumn26.FieldName = "B_AP"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 7
        Me.GridColumn26.Width = 58
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        Me.RepositoryItemCheckEdit2.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckEdit2.ValueChecked = CType(1, Decimal)
        Me.RepositoryItemCheckEdit2.ValueUnchecked = CType(0, Decimal)
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.Caption = "司机费用"
        Me.GridColumn14.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.GridColumn14.FieldName = "B_DRIVER"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 8
        Me.GridColumn14.Width = 68
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn16.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn16.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn16.Caption = "订单"
        Me.GridColumn16.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.GridColumn16.FieldName = "B_ORDER"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 5
        Me.GridColumn16.Width = 55
        '
        'GridColumn17
        '
        Me.GridColumn17.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn17.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn17.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn17.Caption = "油"
        Me.GridColumn17.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.GridColumn17.FieldName = "B_OIL"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 9
        Me.GridColumn17.Width = 55
        '
        'GridColumn27
        '
        Me.GridColumn27.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn27.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn27.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn27.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn27.Caption = "里程"
        Me.GridColumn27.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.GridColumn27.FieldName = "B_METERS"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 10
        Me.GridColumn27.Width = 61
        '
        'GridColumn28
        '
        Me.GridColumn28.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn28.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn28.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn28.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn28.Caption = "收入"
        Me.GridColumn28.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.GridColumn28.FieldName = "B_AR"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 6
        Me.GridColumn28.Width = 61
        '
        'GridColumn29
        '
        Me.GridColumn29.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn29.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn29.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn29.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn29.Caption = "单价"
        Me.GridColumn29.FieldName = "DJ"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Width = 73
        '
        'GridColumn45
        '
        Me.GridColumn45.Caption = "司机工资"
        Me.GridColumn45.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.GridColumn45.FieldName = "B_SALARY_AR"
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.Visible = True
        Me.GridColumn45.VisibleIndex = 11
        Me.GridColumn45.Width = 59
        '
        'GridColumn46
        '
        Me.GridColumn46.Caption = "司机工资扣款"
        Me.GridColumn46.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.GridColumn46.FieldName = "B_SALARY_AP"
        Me.GridColumn46.Name = "GridColumn46"
        Me.GridColumn46.Visible = True
        Me.GridColumn46.VisibleIndex = 12
        Me.GridColumn46.Width = 89
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label4)
        Me.TabPage5.Controls.Add(Me.CSaveButton4)
        Me.TabPage5.Controls.Add(Me.CDeleteButton3)
        Me.TabPage5.Controls.Add(Me.CAddButton3)
        Me.TabPage5.Controls.Add(Me.CSearchButton5)
        Me.TabPage5.Controls.Add(Me.grdTable)
        Me.TabPage5.Location = New System.Drawing.Point(4, 26)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1077, 561)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "自定义表"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(276, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(223, 17)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "表名默认前缀 ZD_    默认主键INTER_ID"
        '
        'CSaveButton4
        '
        Me.CSaveButton4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSaveButton4.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSaveButton4.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSaveButton4.Appearance.Options.UseBackColor = True
        Me.CSaveButton4.Appearance.Options.UseBorderColor = True
        Me.CSaveButton4.Appearance.Options.UseForeColor = True
        Me.CSaveButton4.ButtonColor = TMS.GUI.Control.buttonColor.Primary
        Me.CSaveButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CSaveButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSaveButton4.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CSaveButton4.Location = New System.Drawing.Point(190, 16)
        Me.CSaveButton4.Name = "CSaveButton4"
        Me.CSaveButton4.Size = New System.Drawing.Size(80, 30)
        Me.CSaveButton4.TabIndex = 24
        Me.CSaveButton4.Text = "保存(&S)"
        '
        'CDeleteButton3
        '
        Me.CDeleteButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CDeleteButton3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.CDeleteButton3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.CDeleteButton3.Appearance.ForeColor = System.Drawing.Color.White
        Me.CDeleteButton3.Appearance.Options.UseBackColor = True
        Me.CDeleteButton3.Appearance.Options.UseBorderColor = True
        Me.CDeleteButton3.Appearance.Options.UseForeColor = True
        Me.CDeleteButton3.ButtonColor = TMS.GUI.Control.buttonColor.Dark
        Me.CDeleteButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CDeleteButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CDeleteButton3.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CDeleteButton3.Location = New System.Drawing.Point(974, 16)
        Me.CDeleteButton3.Name = "CDeleteButton3"
        Me.CDeleteButton3.Size = New System.Drawing.Size(80, 30)
        Me.CDeleteButton3.TabIndex = 23
        Me.CDeleteButton3.Text = "删除(&D)"
        '
        'CAddButton3
        '
        Me.CAddButton3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CAddButton3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CAddButton3.Appearance.ForeColor = System.Drawing.Color.White
        Me.CAddButton3.Appearance.Options.UseBackColor = True
        Me.CAddButton3.Appearance.Options.UseBorderColor = True
        Me.CAddButton3.Appearance.Options.UseForeColor = True
        Me.CAddButton3.ButtonColor = TMS.GUI.Control.buttonColor.Success
        Me.CAddButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CAddButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAddButton3.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CAddButton3.Location = New System.Drawing.Point(104, 16)
        Me.CAddButton3.Name = "CAddButton3"
        Me.CAddButton3.Size = New System.Drawing.Size(80, 30)
        Me.CAddButton3.TabIndex = 22
        Me.CAddButton3.Text = "新增(&A)"
        '
        'CSearchButton5
        '
        Me.CSearchButton5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSearchButton5.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSearchButton5.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSearchButton5.Appearance.Options.UseBackColor = True
        Me.CSearchButton5.Appearance.Options.UseBorderColor = True
        Me.CSearchButton5.Appearance.Options.UseForeColor = True
        Me.CSearchButton5.ButtonColor = TMS.GUI.Control.buttonColor.Primary
        Me.CSearchButton5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CSearchButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSearchButton5.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CSearchButton5.Location = New System.Drawing.Point(18, 16)
        Me.CSearchButton5.Name = "CSearchButton5"
        Me.CSearchButton5.Size = New System.Drawing.Size(80, 30)
        Me.CSearchButton5.TabIndex = 21
        Me.CSearchButton5.Text = "检索(&F)"
        '
        'grdTable
        '
        Me.grdTable.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdTable.BizType = ""
        Me.grdTable.CanExport = True
        Me.grdTable.CanF1Copy = False
        Me.grdTable.CanPrint = False
        Me.grdTable.Location = New System.Drawing.Point(6, 52)
        Me.grdTable.MainView = Me.GridView5
        Me.grdTable.Name = "grdTable"
        Me.grdTable.QuickUpdateView = False
        Me.grdTable.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBox1, Me.RepositoryItemCheckEdit3})
        Me.grdTable.ShowRowNumber = True
        Me.grdTable.Size = New System.Drawing.Size(1065, 508)
        Me.grdTable.TabIndex = 14
        Me.grdTable.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'GridView5
        '
        Me.GridView5.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView5.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView5.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView5.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView5.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView5.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView5.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView5.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView5.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView5.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.GridView5.Appearance.Row.Options.UseFont = True
        Me.GridView5.Appearance.Row.Options.UseForeColor = True
        Me.GridView5.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView5.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn18, Me.GridColumn19})
        Me.GridView5.GridControl = Me.grdTable
        Me.GridView5.GroupRowHeight = 28
        Me.GridView5.IndicatorWidth = 40
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsPrint.AutoWidth = False
        Me.GridView5.OptionsView.ColumnAutoWidth = False
        Me.GridView5.OptionsView.EnableAppearanceOddRow = True
        Me.GridView5.OptionsView.ShowGroupPanel = False
        Me.GridView5.RowHeight = 28
        '
        'GridColumn18
        '
        Me.GridColumn18.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn18.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn18.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn18.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn18.Caption = "表中文名"
        Me.GridColumn18.FieldName = "TABLE_CNAME"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 0
        Me.GridColumn18.Width = 159
        '
        'GridColumn19
        '
        Me.GridColumn19.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn19.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn19.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn19.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn19.Caption = "表名代码"
        Me.GridColumn19.FieldName = "TABLE_NAME"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 1
        Me.GridColumn19.Width = 182
        '
        'RepositoryItemImageComboBox1
        '
        Me.RepositoryItemImageComboBox1.AutoHeight = False
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox1.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("字符串", "varchar2", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("数字", "number", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("日期", "date", -1)})
        Me.RepositoryItemImageComboBox1.Name = "RepositoryItemImageComboBox1"
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        Me.RepositoryItemCheckEdit3.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckEdit3.ValueChecked = CType(1, Decimal)
        Me.RepositoryItemCheckEdit3.ValueUnchecked = CType(0, Decimal)
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.CSaveButton5)
        Me.TabPage6.Controls.Add(Me.CAddButton4)
        Me.TabPage6.Controls.Add(Me.CSearchButton6)
        Me.TabPage6.Controls.Add(Me.grdPriv)
        Me.TabPage6.Location = New System.Drawing.Point(4, 26)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1077, 561)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "权限菜单"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'CSaveButton5
        '
        Me.CSaveButton5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSaveButton5.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSaveButton5.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSaveButton5.Appearance.Options.UseBackColor = True
        Me.CSaveButton5.Appearance.Options.UseBorderColor = True
        Me.CSaveButton5.Appearance.Options.UseForeColor = True
        Me.CSaveButton5.ButtonColor = TMS.GUI.Control.buttonColor.Primary
        Me.CSaveButton5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CSaveButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSaveButton5.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CSaveButton5.Location = New System.Drawing.Point(195, 12)
        Me.CSaveButton5.Name = "CSaveButton5"
        Me.CSaveButton5.Size = New System.Drawing.Size(80, 30)
        Me.CSaveButton5.TabIndex = 27
        Me.CSaveButton5.Text = "保存(&S)"
        '
        'CAddButton4
        '
        Me.CAddButton4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CAddButton4.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CAddButton4.Appearance.ForeColor = System.Drawing.Color.White
        Me.CAddButton4.Appearance.Options.UseBackColor = True
        Me.CAddButton4.Appearance.Options.UseBorderColor = True
        Me.CAddButton4.Appearance.Options.UseForeColor = True
        Me.CAddButton4.ButtonColor = TMS.GUI.Control.buttonColor.Success
        Me.CAddButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CAddButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAddButton4.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CAddButton4.Location = New System.Drawing.Point(109, 12)
        Me.CAddButton4.Name = "CAddButton4"
        Me.CAddButton4.Size = New System.Drawing.Size(80, 30)
        Me.CAddButton4.TabIndex = 26
        Me.CAddButton4.Text = "新增(&A)"
        '
        'CSearchButton6
        '
        Me.CSearchButton6.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSearchButton6.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSearchButton6.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSearchButton6.Appearance.Options.UseBackColor = True
        Me.CSearchButton6.Appearance.Options.UseBorderColor = True
        Me.CSearchButton6.Appearance.Options.UseForeColor = True
        Me.CSearchButton6.ButtonColor = TMS.GUI.Control.buttonColor.Primary
        Me.CSearchButton6.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CSearchButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSearchButton6.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CSearchButton6.Location = New System.Drawing.Point(23, 12)
        Me.CSearchButton6.Name = "CSearchButton6"
        Me.CSearchButton6.Size = New System.Drawing.Size(80, 30)
        Me.CSearchButton6.TabIndex = 25
        Me.CSearchButton6.Text = "检索(&F)"
        '
        'grdPriv
        '
        Me.grdPriv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdPriv.BizType = ""
        Me.grdPriv.CanExport = True
        Me.grdPriv.CanF1Copy = False
        Me.grdPriv.CanPrint = False
        Me.grdPriv.Location = New System.Drawing.Point(6, 48)
        Me.grdPriv.MainView = Me.GridView6
        Me.grdPriv.Name = "grdPriv"
        Me.grdPriv.QuickUpdateView = False
        Me.grdPriv.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBox2, Me.RepositoryItemCheckEdit4})
        Me.grdPriv.ShowRowNumber = True
        Me.grdPriv.Size = New System.Drawing.Size(1065, 508)
        Me.grdPriv.TabIndex = 15
        Me.grdPriv.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
        '
        'GridView6
        '
        Me.GridView6.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView6.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView6.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView6.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView6.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView6.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView6.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView6.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView6.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView6.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.GridView6.Appearance.Row.Options.UseFont = True
        Me.GridView6.Appearance.Row.Options.UseForeColor = True
        Me.GridView6.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView6.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView6.GridControl = Me.grdPriv
        Me.GridView6.GroupRowHeight = 28
        Me.GridView6.IndicatorWidth = 40
        Me.GridView6.Name = "GridView6"
        Me.GridView6.OptionsPrint.AutoWidth = False
        Me.GridView6.OptionsView.ColumnAutoWidth = False
        Me.GridView6.OptionsView.EnableAppearanceOddRow = True
        Me.GridView6.OptionsView.ShowGroupPanel = False
        Me.GridView6.RowHeight = 28
        '
        'RepositoryItemImageComboBox2
        '
        Me.RepositoryItemImageComboBox2.AutoHeight = False
        Me.RepositoryItemImageComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox2.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("字符串", "varchar2", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("数字", "number", -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("日期", "date", -1)})
        Me.RepositoryItemImageComboBox2.Name = "RepositoryItemImageComboBox2"
        '
        'RepositoryItemCheckEdit4
        '
        Me.RepositoryItemCheckEdit4.AutoHeight = False
        Me.RepositoryItemCheckEdit4.Name = "RepositoryItemCheckEdit4"
        Me.RepositoryItemCheckEdit4.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckEdit4.ValueChecked = CType(1, Decimal)
        Me.RepositoryItemCheckEdit4.ValueUnchecked = CType(0, Decimal)
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.CConfirmButton1)
        Me.TabPage8.Controls.Add(Me.CSearchButton7)
        Me.TabPage8.Controls.Add(Me.grdWechatCharge)
        Me.TabPage8.Location = New System.Drawing.Point(4, 26)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(1077, 561)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "手机报销配置"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'CConfirmButton1
        '
        Me.CConfirmButton1.Appearance.BackColor = System.Drawing.Color.Gold
        Me.CConfirmButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.CConfirmButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CConfirmButton1.Appearance.Options.UseBackColor = True
        Me.CConfirmButton1.Appearance.Options.UseBorderColor = True
        Me.CConfirmButton1.Appearance.Options.UseForeColor = True
        Me.CConfirmButton1.ButtonColor = TMS.GUI.Control.buttonColor.Warning
        Me.CConfirmButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CConfirmButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CConfirmButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CConfirmButton1.Location = New System.Drawing.Point(24, 109)
        Me.CConfirmButton1.Name = "CConfirmButton1"
        Me.CConfirmButton1.Size = New System.Drawing.Size(80, 30)
        Me.CConfirmButton1.TabIndex = 4
        Me.CConfirmButton1.Text = "确定(&O)"
        '
        'CSearchButton7
        '
        Me.CSearchButton7.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSearchButton7.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSearchButton7.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSearchButton7.Appearance.Options.UseBackColor = True
        Me.CSearchButton7.Appearance.Options.UseBorderColor = True
        Me.CSearchButton7.Appearance.Options.UseForeColor = True
        Me.CSearchButton7.ButtonColor = TMS.GUI.Control.buttonColor.Primary
        Me.CSearchButton7.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CSearchButton7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSearchButton7.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CSearchButton7.Location = New System.Drawing.Point(24, 35)
        Me.CSearchButton7.Name = "CSearchButton7"
        Me.CSearchButton7.Size = New System.Drawing.Size(80, 30)
        Me.CSearchButton7.TabIndex = 3
        Me.CSearchButton7.Text = "检索(&F)"
        '
        'grdWechatCharge
        '
        Me.grdWechatCharge.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdWechatCharge.BizType = ""
        Me.grdWechatCharge.CanExport = True
        Me.grdWechatCharge.CanF1Copy = False
        Me.grdWechatCharge.CanPrint = False
        Me.grdWechatCharge.Location = New System.Drawing.Point(130, 19)
        Me.grdWechatCharge.MainView = Me.GridView8
        Me.grdWechatCharge.Name = "grdWechatCharge"
        Me.grdWechatCharge.QuickUpdateView = False
        Me.grdWechatCharge.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit5})
        Me.grdWechatCharge.ShowRowNumber = False
        Me.grdWechatCharge.Size = New System.Drawing.Size(941, 526)
        Me.grdWechatCharge.TabIndex = 1
        Me.grdWechatCharge.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView8})
        '
        'GridView8
        '
        Me.GridView8.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView8.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView8.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView8.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView8.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView8.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView8.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView8.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView8.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView8.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.GridView8.Appearance.Row.Options.UseFont = True
        Me.GridView8.Appearance.Row.Options.UseForeColor = True
        Me.GridView8.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView8.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView8.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn34, Me.GridColumn33, Me.GridColumn31, Me.GridColumn32, Me.GridColumn39})
        Me.GridView8.GridControl = Me.grdWechatCharge
        Me.GridView8.GroupRowHeight = 28
        Me.GridView8.IndicatorWidth = 40
        Me.GridView8.Name = "GridView8"
        Me.GridView8.OptionsPrint.AutoWidth = False
        Me.GridView8.OptionsView.ColumnAutoWidth = False
        Me.GridView8.OptionsView.EnableAppearanceOddRow = True
        Me.GridView8.OptionsView.ShowGroupPanel = False
        Me.GridView8.RowHeight = 28
        '
        'GridColumn34
        '
        Me.GridColumn34.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn34.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn34.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn34.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn34.Caption = "选"
        Me.GridColumn34.FieldName = "B_SEL"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 0
        Me.GridColumn34.Width = 51
        '
        'GridColumn33
        '
        Me.GridColumn33.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn33.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn33.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn33.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn33.Caption = "ID"
        Me.GridColumn33.FieldName = "ID"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.Visible = True
        Me.GridColumn33.VisibleIndex = 1
        Me.GridColumn33.Width = 54
        '
        'GridColumn31
        '
        Me.GridColumn31.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn31.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn31.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn31.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn31.Caption = "费用名称"
        Me.GridColumn31.FieldName = "CHARGE_TYPE"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 2
        Me.GridColumn31.Width = 120
        '
        'GridColumn32
        '
        Me.GridColumn32.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn32.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn32.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn32.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn32.Caption = "费用类型"
        Me.GridColumn32.FieldName = "MAIN_TYPE"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 3
        Me.GridColumn32.Width = 89
        '
        'GridColumn39
        '
        Me.GridColumn39.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn39.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn39.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn39.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn39.Caption = "分组类型"
        Me.GridColumn39.FieldName = "TYPE_NAME"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 4
        Me.GridColumn39.Width = 121
        '
        'RepositoryItemCheckEdit5
        '
        Me.RepositoryItemCheckEdit5.AutoHeight = False
        Me.RepositoryItemCheckEdit5.Name = "RepositoryItemCheckEdit5"
        Me.RepositoryItemCheckEdit5.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckEdit5.ValueChecked = "1"
        Me.RepositoryItemCheckEdit5.ValueUnchecked = "0"
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.CDeleteButton5)
        Me.TabPage12.Controls.Add(Me.CSearchButton9)
        Me.TabPage12.Controls.Add(Me.CSaveButton7)
        Me.TabPage12.Controls.Add(Me.CAddButton6)
        Me.TabPage12.Controls.Add(Me.grdPlanSql)
        Me.TabPage12.Location = New System.Drawing.Point(4, 26)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(1077, 561)
        Me.TabPage12.TabIndex = 8
        Me.TabPage12.Text = "脚本计划"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'CDeleteButton5
        '
        Me.CDeleteButton5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CDeleteButton5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.CDeleteButton5.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.CDeleteButton5.Appearance.ForeColor = System.Drawing.Color.White
        Me.CDeleteButton5.Appearance.Options.UseBackColor = True
        Me.CDeleteButton5.Appearance.Options.UseBorderColor = True
        Me.CDeleteButton5.Appearance.Options.UseForeColor = True
        Me.CDeleteButton5.ButtonColor = TMS.GUI.Control.buttonColor.Dark
        Me.CDeleteButton5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CDeleteButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CDeleteButton5.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CDeleteButton5.Location = New System.Drawing.Point(977, 43)
        Me.CDeleteButton5.Name = "CDeleteButton5"
        Me.CDeleteButton5.Size = New System.Drawing.Size(80, 30)
        Me.CDeleteButton5.TabIndex = 4
        Me.CDeleteButton5.Text = "删除(&D)"
        '
        'CSearchButton9
        '
        Me.CSearchButton9.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSearchButton9.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSearchButton9.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSearchButton9.Appearance.Options.UseBackColor = True
        Me.CSearchButton9.Appearance.Options.UseBorderColor = True
        Me.CSearchButton9.Appearance.Options.UseForeColor = True
        Me.CSearchButton9.ButtonColor = TMS.GUI.Control.buttonColor.Primary
        Me.CSearchButton9.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CSearchButton9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSearchButton9.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CSearchButton9.Location = New System.Drawing.Point(34, 43)
        Me.CSearchButton9.Name = "CSearchButton9"
        Me.CSearchButton9.Size = New System.Drawing.Size(80, 30)
        Me.CSearchButton9.TabIndex = 3
        Me.CSearchButton9.Text = "检索(&F)"
        '
        'CSaveButton7
        '
        Me.CSaveButton7.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSaveButton7.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSaveButton7.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSaveButton7.Appearance.Options.UseBackColor = True
        Me.CSaveButton7.Appearance.Options.UseBorderColor = True
        Me.CSaveButton7.Appearance.Options.UseForeColor = True
        Me.CSaveButton7.ButtonColor = TMS.GUI.Control.buttonColor.Primary
        Me.CSaveButton7.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CSaveButton7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSaveButton7.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CSaveButton7.Location = New System.Drawing.Point(206, 43)
        Me.CSaveButton7.Name = "CSaveButton7"
        Me.CSaveButton7.Size = New System.Drawing.Size(80, 30)
        Me.CSaveButton7.TabIndex = 2
        Me.CSaveButton7.Text = "保存(&S)"
        '
        'CAddButton6
        '
        Me.CAddButton6.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CAddButton6.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CAddButton6.Appearance.ForeColor = System.Drawing.Color.White
        Me.CAddButton6.Appearance.Options.UseBackColor = True
        Me.CAddButton6.Appearance.Options.UseBorderColor = True
        Me.CAddButton6.Appearance.Options.UseForeColor = True
        Me.CAddButton6.ButtonColor = TMS.GUI.Control.buttonColor.Success
        Me.CAddButton6.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CAddButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAddButton6.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CAddButton6.Location = New System.Drawing.Point(120, 43)
        Me.CAddButton6.Name = "CAddButton6"
        Me.CAddButton6.Size = New System.Drawing.Size(80, 30)
        Me.CAddButton6.TabIndex = 1
        Me.CAddButton6.Text = "新增(&A)"
        '
        'grdPlanSql
        '
        Me.grdPlanSql.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdPlanSql.BizType = ""
        Me.grdPlanSql.CanExport = True
        Me.grdPlanSql.CanF1Copy = False
        Me.grdPlanSql.CanPrint = False
        Me.grdPlanSql.Location = New System.Drawing.Point(22, 90)
        Me.grdPlanSql.MainView = Me.GridView9
        Me.grdPlanSql.Name = "grdPlanSql"
        Me.grdPlanSql.QuickUpdateView = False
        Me.grdPlanSql.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoExEdit5})
        Me.grdPlanSql.ShowRowNumber = False
        Me.grdPlanSql.Size = New System.Drawing.Size(1035, 450)
        Me.grdPlanSql.TabIndex = 0
        Me.grdPlanSql.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView9})
        '
        'GridView9
        '
        Me.GridView9.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView9.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView9.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView9.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView9.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView9.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView9.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView9.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView9.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView9.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.GridView9.Appearance.Row.Options.UseFont = True
        Me.GridView9.Appearance.Row.Options.UseForeColor = True
        Me.GridView9.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView9.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView9.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn36, Me.GridColumn37, Me.GridColumn38})
        Me.GridView9.GridControl = Me.grdPlanSql
        Me.GridView9.GroupRowHeight = 28
        Me.GridView9.Name = "GridView9"
        Me.GridView9.OptionsPrint.AutoWidth = False
        Me.GridView9.OptionsView.EnableAppearanceOddRow = True
        Me.GridView9.OptionsView.ShowGroupPanel = False
        Me.GridView9.RowHeight = 28
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "顺序号"
        Me.GridColumn36.FieldName = "SEQ"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 0
        Me.GridColumn36.Width = 150
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "脚本"
        Me.GridColumn37.ColumnEdit = Me.RepositoryItemMemoExEdit5
        Me.GridColumn37.FieldName = "PLAN_SQL"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 1
        Me.GridColumn37.Width = 402
        '
        'RepositoryItemMemoExEdit5
        '
        Me.RepositoryItemMemoExEdit5.AutoHeight = False
        Me.RepositoryItemMemoExEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit5.Name = "RepositoryItemMemoExEdit5"
        Me.RepositoryItemMemoExEdit5.ShowIcon = False
        '
        'GridColumn38
        '
        Me.GridColumn38.Caption = "备注"
        Me.GridColumn38.FieldName = "REMARK"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.Visible = True
        Me.GridColumn38.VisibleIndex = 2
        Me.GridColumn38.Width = 241
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.chkApprove)
        Me.TabPage7.Controls.Add(Me.chkAR)
        Me.TabPage7.Controls.Add(Me.lblLength)
        Me.TabPage7.Controls.Add(Me.CButton3)
        Me.TabPage7.Controls.Add(Me.Label6)
        Me.TabPage7.Controls.Add(Me.chkRaolu)
        Me.TabPage7.Controls.Add(Me.edtInitSql)
        Me.TabPage7.Controls.Add(Me.CButton2)
        Me.TabPage7.Location = New System.Drawing.Point(4, 26)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(1077, 561)
        Me.TabPage7.TabIndex = 9
        Me.TabPage7.Text = "初始化"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'chkApprove
        '
        Me.chkApprove.EnterMoveNextControl = True
        Me.chkApprove.Location = New System.Drawing.Point(299, 82)
        Me.chkApprove.Name = "chkApprove"
        Me.chkApprove.Properties.Caption = "查询结果限制为报销已审核"
        Me.chkApprove.Size = New System.Drawing.Size(225, 19)
        Me.chkApprove.TabIndex = 11
        '
        'chkAR
        '
        Me.chkAR.EnterMoveNextControl = True
        Me.chkAR.Location = New System.Drawing.Point(299, 48)
        Me.chkAR.Name = "chkAR"
        Me.chkAR.Properties.Caption = "收入取值兼容分段模式"
        Me.chkAR.Size = New System.Drawing.Size(146, 19)
        Me.chkAR.TabIndex = 10
        '
        'lblLength
        '
        Me.lblLength.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblLength.AutoSize = True
        Me.lblLength.Location = New System.Drawing.Point(110, 516)
        Me.lblLength.Name = "lblLength"
        Me.lblLength.Size = New System.Drawing.Size(0, 17)
        Me.lblLength.TabIndex = 9
        '
        'CButton3
        '
        Me.CButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton3.Appearance.BackColor = System.Drawing.Color.Gold
        Me.CButton3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.CButton3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton3.Appearance.Options.UseBackColor = True
        Me.CButton3.Appearance.Options.UseBorderColor = True
        Me.CButton3.Appearance.Options.UseForeColor = True
        Me.CButton3.ButtonColor = TMS.GUI.Control.buttonColor.Warning
        Me.CButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton3.Location = New System.Drawing.Point(613, 35)
        Me.CButton3.Name = "CButton3"
        Me.CButton3.Size = New System.Drawing.Size(140, 23)
        Me.CButton3.TabIndex = 8
        Me.CButton3.Text = "写入"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(451, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(140, 17)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "需有空重固定油耗和工资"
        '
        'chkRaolu
        '
        Me.chkRaolu.EnterMoveNextControl = True
        Me.chkRaolu.Location = New System.Drawing.Point(299, 20)
        Me.chkRaolu.Name = "chkRaolu"
        Me.chkRaolu.Properties.Caption = "核算绕路里程和油费"
        Me.chkRaolu.Size = New System.Drawing.Size(146, 19)
        Me.chkRaolu.TabIndex = 6
        '
        'edtInitSql
        '
        Me.edtInitSql.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtInitSql.Location = New System.Drawing.Point(19, 158)
        Me.edtInitSql.Name = "edtInitSql"
        Me.edtInitSql.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtInitSql.Properties.Appearance.Options.UseForeColor = True
        Me.edtInitSql.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtInitSql.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtInitSql.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.edtInitSql.Size = New System.Drawing.Size(1037, 346)
        Me.edtInitSql.TabIndex = 4
        '
        'CButton2
        '
        Me.CButton2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.CButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.CButton2.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton2.Appearance.Options.UseBackColor = True
        Me.CButton2.Appearance.Options.UseBorderColor = True
        Me.CButton2.Appearance.Options.UseForeColor = True
        Me.CButton2.ButtonColor = TMS.GUI.Control.buttonColor.Dark
        Me.CButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton2.Location = New System.Drawing.Point(35, 26)
        Me.CButton2.Name = "CButton2"
        Me.CButton2.Size = New System.Drawing.Size(232, 32)
        Me.CButton2.TabIndex = 3
        Me.CButton2.Text = "运单结算初始化"
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.CDeleteButton4)
        Me.TabPage9.Controls.Add(Me.CSaveButton6)
        Me.TabPage9.Controls.Add(Me.CAddButton5)
        Me.TabPage9.Controls.Add(Me.CSearchButton8)
        Me.TabPage9.Controls.Add(Me.grdReport)
        Me.TabPage9.Location = New System.Drawing.Point(4, 26)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(1077, 561)
        Me.TabPage9.TabIndex = 10
        Me.TabPage9.Text = "自定义报表"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'CDeleteButton4
        '
        Me.CDeleteButton4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.CDeleteButton4.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.CDeleteButton4.Appearance.ForeColor = System.Drawing.Color.White
        Me.CDeleteButton4.Appearance.Options.UseBackColor = True
        Me.CDeleteButton4.Appearance.Options.UseBorderColor = True
        Me.CDeleteButton4.Appearance.Options.UseForeColor = True
        Me.CDeleteButton4.ButtonColor = TMS.GUI.Control.buttonColor.Dark
        Me.CDeleteButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CDeleteButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CDeleteButton4.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CDeleteButton4.Location = New System.Drawing.Point(178, 8)
        Me.CDeleteButton4.Name = "CDeleteButton4"
        Me.CDeleteButton4.Size = New System.Drawing.Size(80, 30)
        Me.CDeleteButton4.TabIndex = 31
        Me.CDeleteButton4.Text = "删除(&D)"
        '
        'CSaveButton6
        '
        Me.CSaveButton6.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSaveButton6.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSaveButton6.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSaveButton6.Appearance.Options.UseBackColor = True
        Me.CSaveButton6.Appearance.Options.UseBorderColor = True
        Me.CSaveButton6.Appearance.Options.UseForeColor = True
        Me.CSaveButton6.ButtonColor = TMS.GUI.Control.buttonColor.Primary
        Me.CSaveButton6.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CSaveButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSaveButton6.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CSaveButton6.Location = New System.Drawing.Point(264, 8)
        Me.CSaveButton6.Name = "CSaveButton6"
        Me.CSaveButton6.Size = New System.Drawing.Size(80, 30)
        Me.CSaveButton6.TabIndex = 29
        Me.CSaveButton6.Text = "保存(&S)"
        '
        'CAddButton5
        '
        Me.CAddButton5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CAddButton5.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CAddButton5.Appearance.ForeColor = System.Drawing.Color.White
        Me.CAddButton5.Appearance.Options.UseBackColor = True
        Me.CAddButton5.Appearance.Options.UseBorderColor = True
        Me.CAddButton5.Appearance.Options.UseForeColor = True
        Me.CAddButton5.ButtonColor = TMS.GUI.Control.buttonColor.Success
        Me.CAddButton5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CAddButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAddButton5.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CAddButton5.Location = New System.Drawing.Point(92, 8)
        Me.CAddButton5.Name = "CAddButton5"
        Me.CAddButton5.Size = New System.Drawing.Size(80, 30)
        Me.CAddButton5.TabIndex = 28
        Me.CAddButton5.Text = "新增(&A)"
        '
        'CSearchButton8
        '
        Me.CSearchButton8.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSearchButton8.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSearchButton8.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSearchButton8.Appearance.Options.UseBackColor = True
        Me.CSearchButton8.Appearance.Options.UseBorderColor = True
        Me.CSearchButton8.Appearance.Options.UseForeColor = True
        Me.CSearchButton8.ButtonColor = TMS.GUI.Control.buttonColor.Primary
        Me.CSearchButton8.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CSearchButton8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSearchButton8.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.CSearchButton8.Location = New System.Drawing.Point(6, 8)
        Me.CSearchButton8.Name = "CSearchButton8"
        Me.CSearchButton8.Size = New System.Drawing.Size(80, 30)
        Me.CSearchButton8.TabIndex = 27
        Me.CSearchButton8.Text = "检索(&F)"
        '
        'grdReport
        '
        Me.grdReport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdReport.BizType = ""
        Me.grdReport.CanExport = True
        Me.grdReport.CanF1Copy = False
        Me.grdReport.CanPrint = False
        Me.grdReport.Location = New System.Drawing.Point(6, 44)
        Me.grdReport.MainView = Me.GridView7
        Me.grdReport.Name = "grdReport"
        Me.grdReport.QuickUpdateView = False
        Me.grdReport.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox1, Me.RepositoryItemComboBox2, Me.RepositoryItemComboBox4})
        Me.grdReport.ShowRowNumber = True
        Me.grdReport.Size = New System.Drawing.Size(1065, 508)
        Me.grdReport.TabIndex = 26
        Me.grdReport.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView7})
        '
        'GridView7
        '
        Me.GridView7.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView7.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView7.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView7.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView7.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView7.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView7.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView7.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView7.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView7.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.GridView7.Appearance.Row.Options.UseFont = True
        Me.GridView7.Appearance.Row.Options.UseForeColor = True
        Me.GridView7.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView7.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView7.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn30, Me.GridColumn35, Me.GridColumn40, Me.GridColumn41, Me.GridColumn42, Me.GridColumn43, Me.GridColumn44})
        Me.GridView7.GridControl = Me.grdReport
        Me.GridView7.GroupRowHeight = 28
        Me.GridView7.IndicatorWidth = 40
        Me.GridView7.Name = "GridView7"
        Me.GridView7.OptionsPrint.AutoWidth = False
        Me.GridView7.OptionsView.ColumnAutoWidth = False
        Me.GridView7.OptionsView.EnableAppearanceOddRow = True
        Me.GridView7.OptionsView.ShowGroupPanel = False
        Me.GridView7.RowHeight = 28
        '
        'GridColumn30
        '
        Me.GridColumn30.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn30.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn30.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn30.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn30.Caption = "排序号"
        Me.GridColumn30.FieldName = "SEQ_NO"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 0
        Me.GridColumn30.Width = 72
        '
        'GridColumn35
        '
        Me.GridColumn35.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn35.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn35.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn35.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn35.Caption = "字段中文名"
        Me.GridColumn35.FieldName = "CHARGE_NAME"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 1
        Me.GridColumn35.Width = 152
        '
        'GridColumn40
        '
        Me.GridColumn40.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn40.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn40.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn40.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn40.Caption = "统计表代码"
        Me.GridColumn40.FieldName = "AS_NAME"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.Visible = True
        Me.GridColumn40.VisibleIndex = 2
        Me.GridColumn40.Width = 109
        '
        'GridColumn41
        '
        Me.GridColumn41.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn41.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn41.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn41.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn41.Caption = "原始表代码"
        Me.GridColumn41.FieldName = "ORI_NAME"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.Visible = True
        Me.GridColumn41.VisibleIndex = 3
        Me.GridColumn41.Width = 174
        '
        'GridColumn42
        '
        Me.GridColumn42.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn42.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn42.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn42.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn42.Caption = "所属表"
        Me.GridColumn42.ColumnEdit = Me.RepositoryItemComboBox1
        Me.GridColumn42.FieldName = "ORI_TABLE"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.Visible = True
        Me.GridColumn42.VisibleIndex = 4
        Me.GridColumn42.Width = 185
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Items.AddRange(New Object() {"IFM_PRE_LIST", "IFM_JOB_TRANS", "IFM_TRANS_LINE", "ACC_CHARGE", "IFM_DAMAGE", "ZD_ETC"})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        Me.RepositoryItemComboBox1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'GridColumn43
        '
        Me.GridColumn43.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn43.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn43.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn43.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn43.Caption = "收入/成本"
        Me.GridColumn43.ColumnEdit = Me.RepositoryItemComboBox2
        Me.GridColumn43.FieldName = "REVENUE_COST"
        Me.GridColumn43.Name = "GridColumn43"
        Me.GridColumn43.Visible = True
        Me.GridColumn43.VisibleIndex = 5
        Me.GridColumn43.Width = 93
        '
        'RepositoryItemComboBox2
        '
        Me.RepositoryItemComboBox2.AutoHeight = False
        Me.RepositoryItemComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox2.Items.AddRange(New Object() {"收入", "成本"})
        Me.RepositoryItemComboBox2.Name = "RepositoryItemComboBox2"
        Me.RepositoryItemComboBox2.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'GridColumn44
        '
        Me.GridColumn44.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn44.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn44.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn44.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn44.Caption = "关联方式"
        Me.GridColumn44.ColumnEdit = Me.RepositoryItemComboBox4
        Me.GridColumn44.FieldName = "REL_NAME"
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.Visible = True
        Me.GridColumn44.VisibleIndex = 6
        Me.GridColumn44.Width = 131
        '
        'RepositoryItemComboBox4
        '
        Me.RepositoryItemComboBox4.AutoHeight = False
        Me.RepositoryItemComboBox4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox4.Items.AddRange(New Object() {"CAR_ID", "TRANS_ID"})
        Me.RepositoryItemComboBox4.Name = "RepositoryItemComboBox4"
        Me.RepositoryItemComboBox4.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'AlertControl1
        '
        Me.AlertControl1.AutoFormDelay = 1500
        Me.AlertControl1.FormDisplaySpeed = DevExpress.XtraBars.Alerter.AlertFormDisplaySpeed.Fastest
        Me.AlertControl1.FormLocation = DevExpress.XtraBars.Alerter.AlertFormLocation.BottomRight
        Me.AlertControl1.FormShowingEffect = DevExpress.XtraBars.Alerter.AlertFormShowingEffect.SlideVerticalMoving
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'frmGridSetting
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.ClientSize = New System.Drawing.Size(1093, 616)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "frmGridSetting"
        Me.Text = "高级设置"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.grdData2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.grdData3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.edtTableName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdData4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.repFieldType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.grdTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        CType(Me.grdPriv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        CType(Me.grdWechatCharge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage12.ResumeLayout(False)
        CType(Me.grdPlanSql, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.chkApprove.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRaolu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtInitSql.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        CType(Me.grdReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
