<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJS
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
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CSaveButton1 = New TMS.GUI.Control.CSaveButton()
        Me.CCloseButton1 = New TMS.GUI.Control.CCloseButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.grdList = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.CDateEdit1 = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.CDateEdit2 = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.edtDriver = New TMS.GUI.Control.CTextEdit()
        Me.CButton1 = New TMS.GUI.Control.CButton()
        Me.CButton2 = New TMS.GUI.Control.CButton()
        Me.CTextEdit18 = New TMS.GUI.Control.CTextEdit()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.btnDelInfo = New TMS.GUI.Control.CButton()
        Me.btnAdd = New TMS.GUI.Control.CButton()
        Me.grdBX = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grd1 = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grd3 = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.grd4 = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.btnDel = New TMS.GUI.Control.CButton()
        Me.CButton5 = New TMS.GUI.Control.CButton()
        Me.CTextEdit1 = New TMS.GUI.Control.CTextEdit()
        Me.CTextEdit2 = New TMS.GUI.Control.CTextEdit()
        Me.CButton6 = New TMS.GUI.Control.CButton()
        Me.CButton7 = New TMS.GUI.Control.CButton()
        Me.grd5 = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.edtRemark = New TMS.GUI.Control.CMemoEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tab1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.CTextEdit3 = New TMS.GUI.Control.CTextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CDateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDriver.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdBX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tab1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.CTextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(465, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 17)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "发车日期"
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
        Me.CSaveButton1.ButtonColor = TMS.GUI.Control.buttonColor.tmsColor
        Me.CSaveButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CSaveButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSaveButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.CSaveButton1.Location = New System.Drawing.Point(1004, 640)
        Me.CSaveButton1.Name = "CSaveButton1"
        Me.CSaveButton1.Size = New System.Drawing.Size(80, 30)
        Me.CSaveButton1.TabIndex = 9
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
        Me.CCloseButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.CCloseButton1.Location = New System.Drawing.Point(1090, 640)
        Me.CCloseButton1.Name = "CCloseButton1"
        Me.CCloseButton1.Size = New System.Drawing.Size(80, 30)
        Me.CCloseButton1.TabIndex = 10
        Me.CCloseButton1.Text = "关闭(&C)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(653, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 17)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "归队日期"
        '
        'grdList
        '
        Me.grdList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdList.BizType = "司机结算圈-明细"
        Me.grdList.CanExport = True
        Me.grdList.CanF1Copy = False
        Me.grdList.CanPrint = False
        Me.grdList.Location = New System.Drawing.Point(6, 57)
        Me.grdList.MainView = Me.GridView1
        Me.grdList.Name = "grdList"
        Me.grdList.QuickUpdateView = False
        Me.grdList.RowStyleField = ""
        Me.grdList.ShowOdd = True
        Me.grdList.ShowRowNumber = True
        Me.grdList.Size = New System.Drawing.Size(1137, 426)
        Me.grdList.TabIndex = 13
        Me.grdList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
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
        Me.GridView1.GridControl = Me.grdList
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.IndicatorWidth = 40
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.CopyToClipboardWithColumnHeaders = False
        Me.GridView1.OptionsBehavior.ImmediateUpdateRowPosition = False
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 28
        '
        'CDateEdit1
        '
        Me.CDateEdit1.EditValue = Nothing
        Me.CDateEdit1.EnterMoveNextControl = True
        Me.CDateEdit1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.CDateEdit1.Location = New System.Drawing.Point(533, 27)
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
        Me.CDateEdit1.Size = New System.Drawing.Size(100, 23)
        Me.CDateEdit1.TabIndex = 14
        Me.CDateEdit1.Tag = "IFM_JS.START_DATE"
        '
        'CDateEdit2
        '
        Me.CDateEdit2.EditValue = Nothing
        Me.CDateEdit2.EnterMoveNextControl = True
        Me.CDateEdit2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.CDateEdit2.Location = New System.Drawing.Point(721, 27)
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
        Me.CDateEdit2.Size = New System.Drawing.Size(100, 23)
        Me.CDateEdit2.TabIndex = 15
        Me.CDateEdit2.Tag = "IFM_JS.END_DATE"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(41, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 17)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "司机"
        '
        'edtDriver
        '
        Me.edtDriver.EnterMoveNextControl = True
        Me.edtDriver.Location = New System.Drawing.Point(95, 28)
        Me.edtDriver.Name = "edtDriver"
        Me.edtDriver.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtDriver.Properties.Appearance.Options.UseForeColor = True
        Me.edtDriver.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtDriver.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtDriver.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtDriver.Size = New System.Drawing.Size(100, 23)
        Me.edtDriver.TabIndex = 17
        Me.edtDriver.Tag = "IFM_JS.DRIVER"
        '
        'CButton1
        '
        Me.CButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CButton1.Appearance.BackColor = System.Drawing.Color.Gold
        Me.CButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.CButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton1.Appearance.Options.UseBackColor = True
        Me.CButton1.Appearance.Options.UseBorderColor = True
        Me.CButton1.Appearance.Options.UseForeColor = True
        Me.CButton1.ButtonColor = TMS.GUI.Control.buttonColor.DisEnable
        Me.CButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton1.Location = New System.Drawing.Point(896, 640)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(102, 30)
        Me.CButton1.TabIndex = 24
        Me.CButton1.Text = "确认里程"
        '
        'CButton2
        '
        Me.CButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton2.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton2.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton2.Appearance.Options.UseBackColor = True
        Me.CButton2.Appearance.Options.UseBorderColor = True
        Me.CButton2.Appearance.Options.UseForeColor = True
        Me.CButton2.ButtonColor = TMS.GUI.Control.buttonColor.Gray
        Me.CButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton2.Location = New System.Drawing.Point(144, 645)
        Me.CButton2.Name = "CButton2"
        Me.CButton2.Size = New System.Drawing.Size(92, 25)
        Me.CButton2.TabIndex = 25
        Me.CButton2.Text = "取消确认里程"
        '
        'CTextEdit18
        '
        Me.CTextEdit18.EnterMoveNextControl = True
        Me.CTextEdit18.Location = New System.Drawing.Point(296, 27)
        Me.CTextEdit18.Name = "CTextEdit18"
        Me.CTextEdit18.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit18.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit18.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit18.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit18.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit18.Properties.ReadOnly = True
        Me.CTextEdit18.Size = New System.Drawing.Size(149, 23)
        Me.CTextEdit18.TabIndex = 56
        Me.CTextEdit18.Tag = "IFM_JS.JS_NO"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(234, 30)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(56, 17)
        Me.Label21.TabIndex = 55
        Me.Label21.Text = "结算编号"
        '
        'btnDelInfo
        '
        Me.btnDelInfo.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnDelInfo.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.btnDelInfo.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnDelInfo.Appearance.Options.UseBackColor = True
        Me.btnDelInfo.Appearance.Options.UseBorderColor = True
        Me.btnDelInfo.Appearance.Options.UseForeColor = True
        Me.btnDelInfo.ButtonColor = TMS.GUI.Control.buttonColor.Close
        Me.btnDelInfo.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnDelInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDelInfo.Location = New System.Drawing.Point(127, 28)
        Me.btnDelInfo.Name = "btnDelInfo"
        Me.btnDelInfo.Size = New System.Drawing.Size(75, 23)
        Me.btnDelInfo.TabIndex = 80
        Me.btnDelInfo.Text = "删除明细"
        '
        'btnAdd
        '
        Me.btnAdd.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.btnAdd.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.btnAdd.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnAdd.Appearance.Options.UseBackColor = True
        Me.btnAdd.Appearance.Options.UseBorderColor = True
        Me.btnAdd.Appearance.Options.UseForeColor = True
        Me.btnAdd.ButtonColor = TMS.GUI.Control.buttonColor.Add
        Me.btnAdd.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdd.Location = New System.Drawing.Point(41, 28)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 81
        Me.btnAdd.Text = "添加明细"
        '
        'grdBX
        '
        Me.grdBX.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdBX.BizType = "司机结算圈-报销"
        Me.grdBX.CanExport = True
        Me.grdBX.CanF1Copy = False
        Me.grdBX.CanPrint = False
        Me.grdBX.Location = New System.Drawing.Point(3, 91)
        Me.grdBX.MainView = Me.GridView2
        Me.grdBX.Name = "grdBX"
        Me.grdBX.QuickUpdateView = False
        Me.grdBX.RowStyleField = ""
        Me.grdBX.ShowOdd = True
        Me.grdBX.ShowRowNumber = False
        Me.grdBX.Size = New System.Drawing.Size(1148, 70)
        Me.grdBX.TabIndex = 86
        Me.grdBX.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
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
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn5})
        Me.GridView2.GridControl = Me.grdBX
        Me.GridView2.GroupRowHeight = 28
        Me.GridView2.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        Me.GridView2.IndicatorWidth = 40
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsPrint.AutoWidth = False
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView2.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView2.OptionsSelection.EnableAppearanceHideSelection = False
        Me.GridView2.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.GridView2.OptionsSelection.UseIndicatorForSelection = False
        Me.GridView2.OptionsView.ColumnAutoWidth = False
        Me.GridView2.OptionsView.EnableAppearanceOddRow = True
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.GridView2.OptionsView.ShowIndicator = False
        Me.GridView2.RowHeight = 28
        Me.GridView2.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "GridColumn4"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "GridColumn5"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        '
        'grd1
        '
        Me.grd1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grd1.BizType = "司机结算圈-里程"
        Me.grd1.CanExport = True
        Me.grd1.CanF1Copy = False
        Me.grd1.CanPrint = False
        Me.grd1.Location = New System.Drawing.Point(3, 13)
        Me.grd1.MainView = Me.GridView3
        Me.grd1.Name = "grd1"
        Me.grd1.QuickUpdateView = False
        Me.grd1.RowStyleField = ""
        Me.grd1.ShowOdd = True
        Me.grd1.ShowRowNumber = True
        Me.grd1.Size = New System.Drawing.Size(1149, 70)
        Me.grd1.TabIndex = 87
        Me.grd1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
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
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.GridView3.GridControl = Me.grd1
        Me.GridView3.GroupRowHeight = 28
        Me.GridView3.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        Me.GridView3.IndicatorWidth = 40
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsPrint.AutoWidth = False
        Me.GridView3.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView3.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView3.OptionsSelection.EnableAppearanceHideSelection = False
        Me.GridView3.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.GridView3.OptionsSelection.UseIndicatorForSelection = False
        Me.GridView3.OptionsView.ColumnAutoWidth = False
        Me.GridView3.OptionsView.EnableAppearanceOddRow = True
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.GridView3.OptionsView.ShowIndicator = False
        Me.GridView3.RowHeight = 28
        Me.GridView3.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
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
        'grd3
        '
        Me.grd3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grd3.BizType = "司机结算圈-燃油"
        Me.grd3.CanExport = True
        Me.grd3.CanF1Copy = False
        Me.grd3.CanPrint = False
        Me.grd3.Location = New System.Drawing.Point(3, 169)
        Me.grd3.MainView = Me.GridView4
        Me.grd3.Name = "grd3"
        Me.grd3.QuickUpdateView = False
        Me.grd3.RowStyleField = ""
        Me.grd3.ShowOdd = True
        Me.grd3.ShowRowNumber = False
        Me.grd3.Size = New System.Drawing.Size(1148, 70)
        Me.grd3.TabIndex = 88
        Me.grd3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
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
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn6, Me.GridColumn7})
        Me.GridView4.GridControl = Me.grd3
        Me.GridView4.GroupRowHeight = 28
        Me.GridView4.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        Me.GridView4.IndicatorWidth = 40
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsPrint.AutoWidth = False
        Me.GridView4.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView4.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView4.OptionsSelection.EnableAppearanceHideSelection = False
        Me.GridView4.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.GridView4.OptionsSelection.UseIndicatorForSelection = False
        Me.GridView4.OptionsView.ColumnAutoWidth = False
        Me.GridView4.OptionsView.EnableAppearanceOddRow = True
        Me.GridView4.OptionsView.ShowGroupPanel = False
        Me.GridView4.OptionsView.ShowIndicator = False
        Me.GridView4.RowHeight = 28
        Me.GridView4.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "GridColumn4"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 0
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "GridColumn5"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 1
        '
        'grd4
        '
        Me.grd4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grd4.BizType = "司机结算圈-补助"
        Me.grd4.CanExport = True
        Me.grd4.CanF1Copy = False
        Me.grd4.CanPrint = False
        Me.grd4.Location = New System.Drawing.Point(3, 247)
        Me.grd4.MainView = Me.GridView5
        Me.grd4.Name = "grd4"
        Me.grd4.QuickUpdateView = False
        Me.grd4.RowStyleField = ""
        Me.grd4.ShowOdd = True
        Me.grd4.ShowRowNumber = False
        Me.grd4.Size = New System.Drawing.Size(1148, 70)
        Me.grd4.TabIndex = 89
        Me.grd4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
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
        Me.GridView5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn8, Me.GridColumn9})
        Me.GridView5.GridControl = Me.grd4
        Me.GridView5.GroupRowHeight = 28
        Me.GridView5.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        Me.GridView5.IndicatorWidth = 40
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsPrint.AutoWidth = False
        Me.GridView5.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView5.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView5.OptionsSelection.EnableAppearanceHideSelection = False
        Me.GridView5.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.GridView5.OptionsSelection.UseIndicatorForSelection = False
        Me.GridView5.OptionsView.ColumnAutoWidth = False
        Me.GridView5.OptionsView.EnableAppearanceOddRow = True
        Me.GridView5.OptionsView.ShowGroupPanel = False
        Me.GridView5.OptionsView.ShowIndicator = False
        Me.GridView5.RowHeight = 28
        Me.GridView5.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "GridColumn4"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 0
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "GridColumn5"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 1
        '
        'AlertControl1
        '
        Me.AlertControl1.AllowHotTrack = False
        Me.AlertControl1.AppearanceText.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.AlertControl1.AppearanceText.Options.UseFont = True
        Me.AlertControl1.AutoFormDelay = 1500
        Me.AlertControl1.FormDisplaySpeed = DevExpress.XtraBars.Alerter.AlertFormDisplaySpeed.VeryFast
        Me.AlertControl1.FormLocation = DevExpress.XtraBars.Alerter.AlertFormLocation.BottomRight
        Me.AlertControl1.FormMaxCount = 3
        Me.AlertControl1.FormShowingEffect = DevExpress.XtraBars.Alerter.AlertFormShowingEffect.FadeIn
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.AlertControl1.ShowPinButton = False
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
        Me.btnDel.ButtonColor = TMS.GUI.Control.buttonColor.Close
        Me.btnDel.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnDel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDel.Location = New System.Drawing.Point(27, 645)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(100, 25)
        Me.btnDel.TabIndex = 91
        Me.btnDel.Text = "删除结算单"
        '
        'CButton5
        '
        Me.CButton5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CButton5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CButton5.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CButton5.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton5.Appearance.Options.UseBackColor = True
        Me.CButton5.Appearance.Options.UseBorderColor = True
        Me.CButton5.Appearance.Options.UseForeColor = True
        Me.CButton5.ButtonColor = TMS.GUI.Control.buttonColor.Approve
        Me.CButton5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton5.Location = New System.Drawing.Point(788, 640)
        Me.CButton5.Name = "CButton5"
        Me.CButton5.Size = New System.Drawing.Size(102, 30)
        Me.CButton5.TabIndex = 92
        Me.CButton5.Text = "财务审核"
        '
        'CTextEdit1
        '
        Me.CTextEdit1.EnterMoveNextControl = True
        Me.CTextEdit1.Location = New System.Drawing.Point(828, 26)
        Me.CTextEdit1.Name = "CTextEdit1"
        Me.CTextEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit1.Properties.ReadOnly = True
        Me.CTextEdit1.Size = New System.Drawing.Size(92, 23)
        Me.CTextEdit1.TabIndex = 93
        Me.CTextEdit1.Tag = "IFM_JS.CREATE_BY"
        '
        'CTextEdit2
        '
        Me.CTextEdit2.EnterMoveNextControl = True
        Me.CTextEdit2.Location = New System.Drawing.Point(926, 25)
        Me.CTextEdit2.Name = "CTextEdit2"
        Me.CTextEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit2.Properties.ReadOnly = True
        Me.CTextEdit2.Size = New System.Drawing.Size(149, 23)
        Me.CTextEdit2.TabIndex = 94
        Me.CTextEdit2.Tag = "IFM_JS.CREATE_DATE"
        '
        'CButton6
        '
        Me.CButton6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CButton6.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton6.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton6.Appearance.Options.UseBackColor = True
        Me.CButton6.Appearance.Options.UseBorderColor = True
        Me.CButton6.Appearance.Options.UseForeColor = True
        Me.CButton6.ButtonColor = TMS.GUI.Control.buttonColor.Gray
        Me.CButton6.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton6.Location = New System.Drawing.Point(680, 640)
        Me.CButton6.Name = "CButton6"
        Me.CButton6.Size = New System.Drawing.Size(102, 30)
        Me.CButton6.TabIndex = 95
        Me.CButton6.Text = "打印结算单"
        '
        'CButton7
        '
        Me.CButton7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton7.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton7.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton7.Appearance.Options.UseBackColor = True
        Me.CButton7.Appearance.Options.UseBorderColor = True
        Me.CButton7.Appearance.Options.UseForeColor = True
        Me.CButton7.ButtonColor = TMS.GUI.Control.buttonColor.Gray
        Me.CButton7.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton7.Location = New System.Drawing.Point(252, 645)
        Me.CButton7.Name = "CButton7"
        Me.CButton7.Size = New System.Drawing.Size(92, 25)
        Me.CButton7.TabIndex = 96
        Me.CButton7.Text = "取消财务审核"
        '
        'grd5
        '
        Me.grd5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grd5.BizType = "司机结算圈-合计"
        Me.grd5.CanExport = True
        Me.grd5.CanF1Copy = False
        Me.grd5.CanPrint = False
        Me.grd5.Location = New System.Drawing.Point(6, 445)
        Me.grd5.MainView = Me.GridView6
        Me.grd5.Name = "grd5"
        Me.grd5.QuickUpdateView = False
        Me.grd5.RowStyleField = ""
        Me.grd5.ShowOdd = True
        Me.grd5.ShowRowNumber = False
        Me.grd5.Size = New System.Drawing.Size(1149, 60)
        Me.grd5.TabIndex = 97
        Me.grd5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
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
        Me.GridView6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn10, Me.GridColumn11})
        Me.GridView6.GridControl = Me.grd5
        Me.GridView6.GroupRowHeight = 28
        Me.GridView6.HorzScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        Me.GridView6.IndicatorWidth = 40
        Me.GridView6.Name = "GridView6"
        Me.GridView6.OptionsPrint.AutoWidth = False
        Me.GridView6.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView6.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.GridView6.OptionsSelection.EnableAppearanceHideSelection = False
        Me.GridView6.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.GridView6.OptionsSelection.UseIndicatorForSelection = False
        Me.GridView6.OptionsView.ColumnAutoWidth = False
        Me.GridView6.OptionsView.EnableAppearanceOddRow = True
        Me.GridView6.OptionsView.ShowGroupPanel = False
        Me.GridView6.OptionsView.ShowIndicator = False
        Me.GridView6.RowHeight = 28
        Me.GridView6.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "GridColumn4"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 0
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "GridColumn5"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 1
        '
        'edtRemark
        '
        Me.edtRemark.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtRemark.Location = New System.Drawing.Point(73, 365)
        Me.edtRemark.Name = "edtRemark"
        Me.edtRemark.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtRemark.Properties.Appearance.Options.UseForeColor = True
        Me.edtRemark.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtRemark.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtRemark.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtRemark.Size = New System.Drawing.Size(997, 71)
        Me.edtRemark.TabIndex = 98
        Me.edtRemark.Tag = "IFM_JS.REMARK"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(35, 365)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 17)
        Me.Label4.TabIndex = 99
        Me.Label4.Text = "备注"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(196, 30)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(32, 17)
        Me.LinkLabel1.TabIndex = 100
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "选择"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 56)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tab1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1163, 564)
        Me.XtraTabControl1.TabIndex = 101
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tab1, Me.XtraTabPage2})
        '
        'tab1
        '
        Me.tab1.Controls.Add(Me.Label5)
        Me.tab1.Controls.Add(Me.CTextEdit3)
        Me.tab1.Controls.Add(Me.grd1)
        Me.tab1.Controls.Add(Me.grdBX)
        Me.tab1.Controls.Add(Me.grd5)
        Me.tab1.Controls.Add(Me.Label4)
        Me.tab1.Controls.Add(Me.grd3)
        Me.tab1.Controls.Add(Me.edtRemark)
        Me.tab1.Controls.Add(Me.grd4)
        Me.tab1.Name = "tab1"
        Me.tab1.Size = New System.Drawing.Size(1155, 535)
        Me.tab1.Text = "考核信息"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.grdList)
        Me.XtraTabPage2.Controls.Add(Me.btnAdd)
        Me.XtraTabPage2.Controls.Add(Me.btnDelInfo)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1163, 526)
        Me.XtraTabPage2.Text = "订单信息"
        '
        'CTextEdit3
        '
        Me.CTextEdit3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CTextEdit3.EnterMoveNextControl = True
        Me.CTextEdit3.Location = New System.Drawing.Point(73, 336)
        Me.CTextEdit3.Name = "CTextEdit3"
        Me.CTextEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CTextEdit3.Size = New System.Drawing.Size(997, 23)
        Me.CTextEdit3.TabIndex = 100
        Me.CTextEdit3.Tag = "IFM_JS.LINE"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(35, 339)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 17)
        Me.Label5.TabIndex = 101
        Me.Label5.Text = "线路"
        '
        'frmJS
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1187, 682)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.CButton7)
        Me.Controls.Add(Me.CButton6)
        Me.Controls.Add(Me.CTextEdit2)
        Me.Controls.Add(Me.CTextEdit1)
        Me.Controls.Add(Me.CButton5)
        Me.Controls.Add(Me.btnDel)
        Me.Controls.Add(Me.CTextEdit18)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.CButton2)
        Me.Controls.Add(Me.CButton1)
        Me.Controls.Add(Me.edtDriver)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CDateEdit2)
        Me.Controls.Add(Me.CDateEdit1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CCloseButton1)
        Me.Controls.Add(Me.CSaveButton1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmJS"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "司机结算单（单圈）"
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CDateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDriver.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdBX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tab1.ResumeLayout(False)
        Me.tab1.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.CTextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CSaveButton1 As TMS.GUI.Control.CSaveButton
    Friend WithEvents CCloseButton1 As TMS.GUI.Control.CCloseButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents grdList As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CDateEdit1 As TMS.GUI.Control.CDateEdit
    Friend WithEvents CDateEdit2 As TMS.GUI.Control.CDateEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents edtDriver As TMS.GUI.Control.CTextEdit
    Friend WithEvents CButton1 As TMS.GUI.Control.CButton
    Friend WithEvents CButton2 As TMS.GUI.Control.CButton
    Friend WithEvents CTextEdit18 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents btnDelInfo As TMS.GUI.Control.CButton
    Friend WithEvents btnAdd As TMS.GUI.Control.CButton
    Friend WithEvents grdBX As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents grd1 As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grd3 As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grd4 As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents btnDel As TMS.GUI.Control.CButton
    Friend WithEvents CButton5 As TMS.GUI.Control.CButton
    Friend WithEvents CTextEdit1 As TMS.GUI.Control.CTextEdit
    Friend WithEvents CTextEdit2 As TMS.GUI.Control.CTextEdit
    Friend WithEvents CButton6 As TMS.GUI.Control.CButton
    Friend WithEvents CButton7 As TMS.GUI.Control.CButton
    Friend WithEvents grd5 As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView6 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents edtRemark As TMS.GUI.Control.CMemoEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tab1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit3 As TMS.GUI.Control.CTextEdit
End Class
