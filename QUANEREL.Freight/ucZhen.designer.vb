<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucZhen
    Inherits TMS.GUI.Control.CUserControl

    'UserControl 重写 Dispose，以清理组件列表。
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
        Me.components = New System.ComponentModel.Container
        Me.grdList = New TMS.GUI.Control.CGridControl(Me.components)
        Me.gvList2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.btnCancelComplete = New TMS.GUI.Control.CButton
        Me.CButton13 = New TMS.GUI.Control.CButton
        Me.btnDelete = New TMS.GUI.Control.CButton
        Me.CAddButton2 = New TMS.GUI.Control.CAddButton
        Me.btnImp = New TMS.GUI.Control.CButton
        Me.btnComplete = New TMS.GUI.Control.CButton
        Me.btnSave = New TMS.GUI.Control.CSaveButton
        Me.CButton1 = New TMS.GUI.Control.CButton
        Me.CButton2 = New TMS.GUI.Control.CButton
        Me.CButton3 = New TMS.GUI.Control.CButton
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.edtCustomer = New TMS.GUI.Control.CPopupEdit
        Me.btnImp2 = New TMS.GUI.Control.CButton
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.CButton4 = New TMS.GUI.Control.CButton
        Me.grdHead = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.chkDate = New TMS.GUI.Control.CCheckEdit
        Me.chkGrid = New TMS.GUI.Control.CCheckEdit
        Me.chkGrid2 = New TMS.GUI.Control.CCheckEdit
        Me.CCheckEdit1 = New TMS.GUI.Control.CCheckEdit
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.chkAll = New TMS.GUI.Control.CCheckEdit
        Me.pnl.SuspendLayout()
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvList2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCustomer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdHead, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGrid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGrid2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.chkAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnl
        '
        Me.pnl.Appearance.BackColor = System.Drawing.Color.White
        Me.pnl.Appearance.Options.UseBackColor = True
        Me.pnl.Controls.Add(Me.chkAll)
        Me.pnl.Controls.Add(Me.Panel1)
        Me.pnl.Controls.Add(Me.CCheckEdit1)
        Me.pnl.Controls.Add(Me.chkGrid2)
        Me.pnl.Controls.Add(Me.chkGrid)
        Me.pnl.Controls.Add(Me.chkDate)
        Me.pnl.Controls.Add(Me.CButton4)
        Me.pnl.Controls.Add(Me.LinkLabel1)
        Me.pnl.Controls.Add(Me.btnImp2)
        Me.pnl.Controls.Add(Me.edtCustomer)
        Me.pnl.Controls.Add(Me.CButton3)
        Me.pnl.Controls.Add(Me.CButton2)
        Me.pnl.Controls.Add(Me.CButton1)
        Me.pnl.Controls.Add(Me.btnCancelComplete)
        Me.pnl.Controls.Add(Me.CButton13)
        Me.pnl.Controls.Add(Me.btnDelete)
        Me.pnl.Controls.Add(Me.CAddButton2)
        Me.pnl.Controls.Add(Me.btnImp)
        Me.pnl.Controls.Add(Me.btnComplete)
        Me.pnl.Controls.Add(Me.btnSave)
        Me.pnl.Size = New System.Drawing.Size(1225, 603)
        '
        'grdList
        '
        Me.grdList.BizType = "订单导入"
        Me.grdList.CanExport = True
        Me.grdList.CanF1Copy = False
        Me.grdList.CanPrint = False
        Me.grdList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdList.Location = New System.Drawing.Point(278, 0)
        Me.grdList.MainView = Me.gvList2
        Me.grdList.Name = "grdList"
        Me.grdList.QuickUpdateView = False
        Me.grdList.RowStyleField = ""
        Me.grdList.ShowOdd = True
        Me.grdList.ShowRowNumber = True
        Me.grdList.Size = New System.Drawing.Size(926, 474)
        Me.grdList.TabIndex = 97
        Me.grdList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvList2, Me.GridView2})
        '
        'gvList2
        '
        Me.gvList2.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvList2.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvList2.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gvList2.Appearance.FocusedRow.Options.UseFont = True
        Me.gvList2.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvList2.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.gvList2.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvList2.Appearance.OddRow.Options.UseBackColor = True
        Me.gvList2.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gvList2.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.gvList2.Appearance.Row.Options.UseFont = True
        Me.gvList2.Appearance.Row.Options.UseForeColor = True
        Me.gvList2.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gvList2.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gvList2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.gvList2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn10, Me.GridColumn11, Me.GridColumn12})
        Me.gvList2.GridControl = Me.grdList
        Me.gvList2.GroupRowHeight = 28
        Me.gvList2.IndicatorWidth = 40
        Me.gvList2.Name = "gvList2"
        Me.gvList2.OptionsBehavior.CopyToClipboardWithColumnHeaders = False
        Me.gvList2.OptionsBehavior.ImmediateUpdateRowPosition = False
        Me.gvList2.OptionsNavigation.AutoFocusNewRow = True
        Me.gvList2.OptionsPrint.AutoWidth = False
        Me.gvList2.OptionsSelection.MultiSelect = True
        Me.gvList2.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.gvList2.OptionsView.ColumnAutoWidth = False
        Me.gvList2.OptionsView.EnableAppearanceOddRow = True
        Me.gvList2.OptionsView.ShowGroupPanel = False
        Me.gvList2.RowHeight = 28
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "GridColumn1"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 0
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "GridColumn2"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 1
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "GridColumn3"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 2
        Me.GridColumn12.Width = 158
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.grdList
        Me.GridView2.Name = "GridView2"
        '
        'btnCancelComplete
        '
        Me.btnCancelComplete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelComplete.Appearance.BackColor = System.Drawing.Color.White
        Me.btnCancelComplete.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnCancelComplete.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCancelComplete.Appearance.Options.UseBackColor = True
        Me.btnCancelComplete.Appearance.Options.UseBorderColor = True
        Me.btnCancelComplete.Appearance.Options.UseForeColor = True
        Me.btnCancelComplete.ButtonColor = TMS.GUI.Control.buttonColor.暖黑
        Me.btnCancelComplete.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnCancelComplete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCancelComplete.Location = New System.Drawing.Point(1035, 24)
        Me.btnCancelComplete.Name = "btnCancelComplete"
        Me.btnCancelComplete.Size = New System.Drawing.Size(89, 23)
        Me.btnCancelComplete.TabIndex = 95
        Me.btnCancelComplete.Text = "取消完结"
        '
        'CButton13
        '
        Me.CButton13.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton13.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton13.Appearance.Options.UseBackColor = True
        Me.CButton13.Appearance.Options.UseBorderColor = True
        Me.CButton13.Appearance.Options.UseForeColor = True
        Me.CButton13.ButtonColor = TMS.GUI.Control.buttonColor.暖黑
        Me.CButton13.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton13.Location = New System.Drawing.Point(559, 22)
        Me.CButton13.Name = "CButton13"
        Me.CButton13.Size = New System.Drawing.Size(85, 27)
        Me.CButton13.TabIndex = 102
        Me.CButton13.Text = "下载导入模板"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnDelete.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.btnDelete.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnDelete.Appearance.Options.UseBackColor = True
        Me.btnDelete.Appearance.Options.UseBorderColor = True
        Me.btnDelete.Appearance.Options.UseForeColor = True
        Me.btnDelete.ButtonColor = TMS.GUI.Control.buttonColor.黑
        Me.btnDelete.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDelete.Location = New System.Drawing.Point(1130, 22)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(79, 27)
        Me.btnDelete.TabIndex = 96
        Me.btnDelete.Text = "删除"
        '
        'CAddButton2
        '
        Me.CAddButton2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CAddButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CAddButton2.Appearance.ForeColor = System.Drawing.Color.White
        Me.CAddButton2.Appearance.Options.UseBackColor = True
        Me.CAddButton2.Appearance.Options.UseBorderColor = True
        Me.CAddButton2.Appearance.Options.UseForeColor = True
        Me.CAddButton2.ButtonColor = TMS.GUI.Control.buttonColor.绿色
        Me.CAddButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CAddButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAddButton2.Location = New System.Drawing.Point(14, 16)
        Me.CAddButton2.Name = "CAddButton2"
        Me.CAddButton2.Size = New System.Drawing.Size(87, 33)
        Me.CAddButton2.TabIndex = 100
        Me.CAddButton2.Text = "新增(&A)"
        '
        'btnImp
        '
        Me.btnImp.Appearance.BackColor = System.Drawing.Color.White
        Me.btnImp.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnImp.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnImp.Appearance.Options.UseBackColor = True
        Me.btnImp.Appearance.Options.UseBorderColor = True
        Me.btnImp.Appearance.Options.UseForeColor = True
        Me.btnImp.ButtonColor = TMS.GUI.Control.buttonColor.暖黑
        Me.btnImp.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnImp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnImp.Location = New System.Drawing.Point(107, 16)
        Me.btnImp.Name = "btnImp"
        Me.btnImp.Size = New System.Drawing.Size(89, 33)
        Me.btnImp.TabIndex = 98
        Me.btnImp.Text = "导入Excel"
        '
        'btnComplete
        '
        Me.btnComplete.Appearance.BackColor = System.Drawing.Color.Gold
        Me.btnComplete.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.btnComplete.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnComplete.Appearance.Options.UseBackColor = True
        Me.btnComplete.Appearance.Options.UseBorderColor = True
        Me.btnComplete.Appearance.Options.UseForeColor = True
        Me.btnComplete.ButtonColor = TMS.GUI.Control.buttonColor.黄色
        Me.btnComplete.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnComplete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnComplete.Location = New System.Drawing.Point(202, 16)
        Me.btnComplete.Name = "btnComplete"
        Me.btnComplete.Size = New System.Drawing.Size(86, 33)
        Me.btnComplete.TabIndex = 99
        Me.btnComplete.Text = "运输完结"
        '
        'btnSave
        '
        Me.btnSave.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.btnSave.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.btnSave.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnSave.Appearance.Options.UseBackColor = True
        Me.btnSave.Appearance.Options.UseBorderColor = True
        Me.btnSave.Appearance.Options.UseForeColor = True
        Me.btnSave.ButtonColor = TMS.GUI.Control.buttonColor.浅绿
        Me.btnSave.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.Location = New System.Drawing.Point(465, 16)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(88, 33)
        Me.btnSave.TabIndex = 101
        Me.btnSave.Text = "保存(&S)"
        '
        'CButton1
        '
        Me.CButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.CButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.CButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton1.Appearance.Options.UseBackColor = True
        Me.CButton1.Appearance.Options.UseBorderColor = True
        Me.CButton1.Appearance.Options.UseForeColor = True
        Me.CButton1.ButtonColor = TMS.GUI.Control.buttonColor.浅绿
        Me.CButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton1.Location = New System.Drawing.Point(796, 24)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(65, 23)
        Me.CButton1.TabIndex = 104
        Me.CButton1.Text = "保存布局"
        '
        'CButton2
        '
        Me.CButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CButton2.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton2.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton2.Appearance.Options.UseBackColor = True
        Me.CButton2.Appearance.Options.UseBorderColor = True
        Me.CButton2.Appearance.Options.UseForeColor = True
        Me.CButton2.ButtonColor = TMS.GUI.Control.buttonColor.暖黑
        Me.CButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton2.Location = New System.Drawing.Point(1146, 570)
        Me.CButton2.Name = "CButton2"
        Me.CButton2.Size = New System.Drawing.Size(63, 23)
        Me.CButton2.TabIndex = 105
        Me.CButton2.Text = "重置布局"
        '
        'CButton3
        '
        Me.CButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CButton3.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton3.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton3.Appearance.Options.UseBackColor = True
        Me.CButton3.Appearance.Options.UseBorderColor = True
        Me.CButton3.Appearance.Options.UseForeColor = True
        Me.CButton3.ButtonColor = TMS.GUI.Control.buttonColor.暖黑
        Me.CButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton3.Location = New System.Drawing.Point(1061, 570)
        Me.CButton3.Name = "CButton3"
        Me.CButton3.Size = New System.Drawing.Size(79, 23)
        Me.CButton3.TabIndex = 106
        Me.CButton3.Text = "重新加载布局"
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
        'edtCustomer
        '
        Me.edtCustomer.EnterMoveNextControl = True
        Me.edtCustomer.Location = New System.Drawing.Point(650, 24)
        Me.edtCustomer.Name = "edtCustomer"
        Me.edtCustomer.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtCustomer.Properties.Appearance.Options.UseForeColor = True
        Me.edtCustomer.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtCustomer.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtCustomer.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtCustomer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph)})
        Me.edtCustomer.Properties.NullValuePrompt = "客户名称"
        Me.edtCustomer.Properties.NullValuePromptShowForEmptyValue = True
        Me.edtCustomer.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.edtCustomer.Size = New System.Drawing.Size(121, 23)
        Me.edtCustomer.TabIndex = 107
        Me.edtCustomer.Tag = ""
        Me.edtCustomer.TypeCode = "TS_CUSTOMER"
        '
        'btnImp2
        '
        Me.btnImp2.Appearance.BackColor = System.Drawing.Color.White
        Me.btnImp2.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnImp2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnImp2.Appearance.Options.UseBackColor = True
        Me.btnImp2.Appearance.Options.UseBorderColor = True
        Me.btnImp2.Appearance.Options.UseForeColor = True
        Me.btnImp2.ButtonColor = TMS.GUI.Control.buttonColor.暖黑
        Me.btnImp2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnImp2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnImp2.Location = New System.Drawing.Point(386, 16)
        Me.btnImp2.Name = "btnImp2"
        Me.btnImp2.Size = New System.Drawing.Size(73, 33)
        Me.btnImp2.TabIndex = 108
        Me.btnImp2.Text = "补充导入"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(770, 27)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(20, 17)
        Me.LinkLabel1.TabIndex = 109
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "刷"
        '
        'CButton4
        '
        Me.CButton4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.CButton4.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(162, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.CButton4.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton4.Appearance.Options.UseBackColor = True
        Me.CButton4.Appearance.Options.UseBorderColor = True
        Me.CButton4.Appearance.Options.UseForeColor = True
        Me.CButton4.ButtonColor = TMS.GUI.Control.buttonColor.菊紫
        Me.CButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton4.Location = New System.Drawing.Point(294, 16)
        Me.CButton4.Name = "CButton4"
        Me.CButton4.Size = New System.Drawing.Size(86, 33)
        Me.CButton4.TabIndex = 110
        Me.CButton4.Text = "录入在途"
        '
        'grdHead
        '
        Me.grdHead.BizType = ""
        Me.grdHead.CanExport = True
        Me.grdHead.CanF1Copy = False
        Me.grdHead.CanPrint = False
        Me.grdHead.Dock = System.Windows.Forms.DockStyle.Left
        Me.grdHead.Location = New System.Drawing.Point(0, 0)
        Me.grdHead.MainView = Me.GridView1
        Me.grdHead.Name = "grdHead"
        Me.grdHead.QuickUpdateView = False
        Me.grdHead.RowStyleField = ""
        Me.grdHead.ShowOdd = True
        Me.grdHead.ShowRowNumber = False
        Me.grdHead.Size = New System.Drawing.Size(278, 474)
        Me.grdHead.TabIndex = 111
        Me.grdHead.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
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
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn4, Me.GridColumn2, Me.GridColumn23})
        Me.GridView1.GridControl = Me.grdHead
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.IndicatorWidth = 30
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsNavigation.AutoFocusNewRow = True
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        Me.GridView1.OptionsView.ShowViewCaption = True
        Me.GridView1.RowHeight = 28
        Me.GridView1.ViewCaption = "导入批次"
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "导入日期"
        Me.GridColumn3.FieldName = "CREATE_DATE"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 0
        Me.GridColumn3.Width = 87
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "导入人"
        Me.GridColumn4.FieldName = "CREATE_BY"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        Me.GridColumn4.Width = 70
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "客户名称"
        Me.GridColumn2.FieldName = "CUSTOMER"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 65
        '
        'GridColumn23
        '
        Me.GridColumn23.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn23.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn23.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn23.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn23.Caption = "台数"
        Me.GridColumn23.FieldName = "CAR_NUM"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 3
        Me.GridColumn23.Width = 48
        '
        'chkDate
        '
        Me.chkDate.EditValue = True
        Me.chkDate.EnterMoveNextControl = True
        Me.chkDate.Location = New System.Drawing.Point(14, 63)
        Me.chkDate.Name = "chkDate"
        Me.chkDate.Properties.Caption = "按创建日期分组"
        Me.chkDate.Properties.RadioGroupIndex = 2
        Me.chkDate.Size = New System.Drawing.Size(117, 19)
        Me.chkDate.TabIndex = 112
        '
        'chkGrid
        '
        Me.chkGrid.EditValue = True
        Me.chkGrid.EnterMoveNextControl = True
        Me.chkGrid.Location = New System.Drawing.Point(400, 63)
        Me.chkGrid.Name = "chkGrid"
        Me.chkGrid.Properties.Caption = "优先加载客户资料自定义布局"
        Me.chkGrid.Properties.RadioGroupIndex = 1
        Me.chkGrid.Size = New System.Drawing.Size(194, 19)
        Me.chkGrid.TabIndex = 114
        '
        'chkGrid2
        '
        Me.chkGrid2.EnterMoveNextControl = True
        Me.chkGrid2.Location = New System.Drawing.Point(600, 63)
        Me.chkGrid2.Name = "chkGrid2"
        Me.chkGrid2.Properties.Caption = "加载本机自定义布局"
        Me.chkGrid2.Properties.RadioGroupIndex = 1
        Me.chkGrid2.Size = New System.Drawing.Size(145, 19)
        Me.chkGrid2.TabIndex = 115
        Me.chkGrid2.TabStop = False
        '
        'CCheckEdit1
        '
        Me.CCheckEdit1.EnterMoveNextControl = True
        Me.CCheckEdit1.Location = New System.Drawing.Point(292, 63)
        Me.CCheckEdit1.Name = "CCheckEdit1"
        Me.CCheckEdit1.Properties.Caption = "隐藏批次"
        Me.CCheckEdit1.Size = New System.Drawing.Size(90, 19)
        Me.CCheckEdit1.TabIndex = 116
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.grdList)
        Me.Panel1.Controls.Add(Me.grdHead)
        Me.Panel1.Location = New System.Drawing.Point(14, 88)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1204, 474)
        Me.Panel1.TabIndex = 117
        '
        'chkAll
        '
        Me.chkAll.EnterMoveNextControl = True
        Me.chkAll.Location = New System.Drawing.Point(170, 63)
        Me.chkAll.Name = "chkAll"
        Me.chkAll.Properties.Caption = "合并显示"
        Me.chkAll.Properties.RadioGroupIndex = 2
        Me.chkAll.Size = New System.Drawing.Size(75, 19)
        Me.chkAll.TabIndex = 119
        Me.chkAll.TabStop = False
        '
        'ucZhen
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Name = "ucZhen"
        Me.Size = New System.Drawing.Size(1225, 603)
        Me.pnl.ResumeLayout(False)
        Me.pnl.PerformLayout()
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvList2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCustomer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdHead, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGrid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGrid2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.chkAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grdList As TMS.GUI.Control.CGridControl
    Friend WithEvents gvList2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnCancelComplete As TMS.GUI.Control.CButton
    Friend WithEvents CButton13 As TMS.GUI.Control.CButton
    Friend WithEvents btnDelete As TMS.GUI.Control.CButton
    Friend WithEvents CAddButton2 As TMS.GUI.Control.CAddButton
    Friend WithEvents btnImp As TMS.GUI.Control.CButton
    Friend WithEvents btnComplete As TMS.GUI.Control.CButton
    Friend WithEvents btnSave As TMS.GUI.Control.CSaveButton
    Friend WithEvents CButton2 As TMS.GUI.Control.CButton
    Friend WithEvents CButton1 As TMS.GUI.Control.CButton
    Friend WithEvents CButton3 As TMS.GUI.Control.CButton
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents edtCustomer As TMS.GUI.Control.CPopupEdit
    Friend WithEvents btnImp2 As TMS.GUI.Control.CButton
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents CButton4 As TMS.GUI.Control.CButton
    Friend WithEvents grdHead As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkDate As TMS.GUI.Control.CCheckEdit
    Friend WithEvents chkGrid As TMS.GUI.Control.CCheckEdit
    Friend WithEvents chkGrid2 As TMS.GUI.Control.CCheckEdit
    Friend WithEvents CCheckEdit1 As TMS.GUI.Control.CCheckEdit
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents chkAll As TMS.GUI.Control.CCheckEdit

End Class
