<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZi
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
        Me.CConfirmButton1 = New TMS.GUI.Control.CConfirmButton
        Me.CCancelButton1 = New TMS.GUI.Control.CCancelButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.edtNum = New TMS.GUI.Control.CTextEdit
        Me.btnMinus = New TMS.GUI.Control.CButton
        Me.btnAdd = New TMS.GUI.Control.CButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.grdList = New TMS.GUI.Control.CGridControl(Me.components)
        Me.grvlist = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemHyperLinkEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
        Me.btnAddCar = New TMS.GUI.Control.CButton
        Me.edtCustomer = New TMS.GUI.Control.CComboBoxEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.edtAddress = New TMS.GUI.Control.CMemoEdit
        Me.edtTruck = New TMS.GUI.Control.CTextEdit
        Me.edtTruckModel = New TMS.GUI.Control.CTextEdit
        Me.edtCarModel = New TMS.GUI.Control.CTextEdit
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.edtMuti = New TMS.GUI.Control.CTextEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.edtDel = New TMS.GUI.Control.CComboBoxEdit
        Me.edtPol = New TMS.GUI.Control.CComboBoxEdit
        Me.edtTransDate = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.Label11 = New System.Windows.Forms.Label
        Me.edtBrand = New TMS.GUI.Control.CComboBoxEdit
        Me.edtSelDriver = New TMS.GUI.Control.CLookupEdit
        Me.edtDriver = New TMS.GUI.Control.CTextEdit
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblApp = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.edtOrderDate = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.edtGroupName = New TMS.GUI.Control.CTextEdit
        CType(Me.edtNum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grvlist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCustomer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtAddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTruck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTruckModel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCarModel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtMuti.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtPol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTransDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTransDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtBrand.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtSelDriver.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDriver.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtOrderDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtOrderDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtGroupName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CConfirmButton1
        '
        Me.CConfirmButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CConfirmButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CConfirmButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CConfirmButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CConfirmButton1.Appearance.Options.UseBackColor = True
        Me.CConfirmButton1.Appearance.Options.UseBorderColor = True
        Me.CConfirmButton1.Appearance.Options.UseForeColor = True
        Me.CConfirmButton1.ButtonColor = TMS.GUI.Control.buttonColor.blue
        Me.CConfirmButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CConfirmButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CConfirmButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.CConfirmButton1.Location = New System.Drawing.Point(659, 399)
        Me.CConfirmButton1.Name = "CConfirmButton1"
        Me.CConfirmButton1.Size = New System.Drawing.Size(80, 30)
        Me.CConfirmButton1.TabIndex = 1
        Me.CConfirmButton1.Text = "确定(&O)"
        '
        'CCancelButton1
        '
        Me.CCancelButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CCancelButton1.Appearance.BackColor = System.Drawing.Color.White
        Me.CCancelButton1.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CCancelButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CCancelButton1.Appearance.Options.UseBackColor = True
        Me.CCancelButton1.Appearance.Options.UseBorderColor = True
        Me.CCancelButton1.Appearance.Options.UseForeColor = True
        Me.CCancelButton1.ButtonColor = TMS.GUI.Control.buttonColor.black
        Me.CCancelButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.CCancelButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCancelButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.CCancelButton1.Location = New System.Drawing.Point(745, 399)
        Me.CCancelButton1.Name = "CCancelButton1"
        Me.CCancelButton1.Size = New System.Drawing.Size(80, 30)
        Me.CCancelButton1.TabIndex = 2
        Me.CCancelButton1.Text = "取消(&C)"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(37, 105)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 21)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "台数"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtNum
        '
        Me.edtNum.EditValue = "8"
        Me.edtNum.EnterMoveNextControl = True
        Me.edtNum.Location = New System.Drawing.Point(120, 105)
        Me.edtNum.Name = "edtNum"
        Me.edtNum.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtNum.Properties.Appearance.Options.UseForeColor = True
        Me.edtNum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtNum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtNum.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.edtNum.Size = New System.Drawing.Size(61, 23)
        Me.edtNum.TabIndex = 27
        '
        'btnMinus
        '
        Me.btnMinus.Appearance.BackColor = System.Drawing.Color.White
        Me.btnMinus.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnMinus.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnMinus.Appearance.Options.UseBackColor = True
        Me.btnMinus.Appearance.Options.UseBorderColor = True
        Me.btnMinus.Appearance.Options.UseForeColor = True
        Me.btnMinus.ButtonColor = TMS.GUI.Control.buttonColor.black
        Me.btnMinus.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.btnMinus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMinus.Location = New System.Drawing.Point(186, 121)
        Me.btnMinus.Name = "btnMinus"
        Me.btnMinus.Size = New System.Drawing.Size(54, 23)
        Me.btnMinus.TabIndex = 28
        Me.btnMinus.Text = "-"
        '
        'btnAdd
        '
        Me.btnAdd.Appearance.BackColor = System.Drawing.Color.White
        Me.btnAdd.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnAdd.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAdd.Appearance.Options.UseBackColor = True
        Me.btnAdd.Appearance.Options.UseBorderColor = True
        Me.btnAdd.Appearance.Options.UseForeColor = True
        Me.btnAdd.ButtonColor = TMS.GUI.Control.buttonColor.black
        Me.btnAdd.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.btnAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdd.Location = New System.Drawing.Point(186, 92)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(54, 23)
        Me.btnAdd.TabIndex = 29
        Me.btnAdd.Text = "+"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(32, 162)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 21)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "*客户名称"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grdList
        '
        Me.grdList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdList.BizType = ""
        Me.grdList.CanExport = True
        Me.grdList.CanF1Copy = False
        Me.grdList.CanPrint = False
        Me.grdList.Location = New System.Drawing.Point(267, 92)
        Me.grdList.MainView = Me.grvlist
        Me.grdList.Name = "grdList"
        Me.grdList.QuickUpdateView = False
        Me.grdList.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemHyperLinkEdit1})
        Me.grdList.ShowRowNumber = True
        Me.grdList.Size = New System.Drawing.Size(558, 271)
        Me.grdList.TabIndex = 32
        Me.grdList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvlist})
        '
        'grvlist
        '
        Me.grvlist.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvlist.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grvlist.Appearance.FocusedRow.Options.UseBackColor = True
        Me.grvlist.Appearance.FocusedRow.Options.UseFont = True
        Me.grvlist.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvlist.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.grvlist.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvlist.Appearance.OddRow.Options.UseBackColor = True
        Me.grvlist.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grvlist.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.grvlist.Appearance.Row.Options.UseFont = True
        Me.grvlist.Appearance.Row.Options.UseForeColor = True
        Me.grvlist.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grvlist.Appearance.SelectedRow.Options.UseBackColor = True
        Me.grvlist.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.grvlist.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn5, Me.GridColumn6, Me.GridColumn4, Me.GridColumn3})
        Me.grvlist.GridControl = Me.grdList
        Me.grvlist.GroupRowHeight = 28
        Me.grvlist.IndicatorWidth = 40
        Me.grvlist.Name = "grvlist"
        Me.grvlist.OptionsPrint.AutoWidth = False
        Me.grvlist.OptionsView.EnableAppearanceOddRow = True
        Me.grvlist.OptionsView.ShowFooter = True
        Me.grvlist.OptionsView.ShowGroupPanel = False
        Me.grvlist.OptionsView.ShowViewCaption = True
        Me.grvlist.RowHeight = 28
        Me.grvlist.ViewCaption = "倒短商品车基本信息（无车架号）"
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "客户名称"
        Me.GridColumn1.FieldName = "CUSTOMER"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "CUSTOMER", "共{0}台")})
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 79
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "品牌"
        Me.GridColumn2.FieldName = "BRAND"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 70
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "目的地"
        Me.GridColumn5.FieldName = "DEL"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 3
        Me.GridColumn5.Width = 83
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "车型"
        Me.GridColumn6.FieldName = "CAR_MODEL"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 4
        Me.GridColumn6.Width = 136
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "装车地"
        Me.GridColumn4.FieldName = "POL"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        Me.GridColumn4.Width = 92
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "操作"
        Me.GridColumn3.ColumnEdit = Me.RepositoryItemHyperLinkEdit1
        Me.GridColumn3.FieldName = "DO"
        Me.GridColumn3.MaxWidth = 50
        Me.GridColumn3.MinWidth = 50
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.ReadOnly = True
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 5
        Me.GridColumn3.Width = 50
        '
        'RepositoryItemHyperLinkEdit1
        '
        Me.RepositoryItemHyperLinkEdit1.AutoHeight = False
        Me.RepositoryItemHyperLinkEdit1.Name = "RepositoryItemHyperLinkEdit1"
        '
        'btnAddCar
        '
        Me.btnAddCar.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.btnAddCar.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.btnAddCar.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnAddCar.Appearance.Options.UseBackColor = True
        Me.btnAddCar.Appearance.Options.UseBorderColor = True
        Me.btnAddCar.Appearance.Options.UseForeColor = True
        Me.btnAddCar.ButtonColor = TMS.GUI.Control.buttonColor.green
        Me.btnAddCar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.btnAddCar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAddCar.Location = New System.Drawing.Point(120, 311)
        Me.btnAddCar.Name = "btnAddCar"
        Me.btnAddCar.Size = New System.Drawing.Size(118, 25)
        Me.btnAddCar.TabIndex = 33
        Me.btnAddCar.Text = "加入商品车"
        '
        'edtCustomer
        '
        Me.edtCustomer.EnterMoveNextControl = True
        Me.edtCustomer.Location = New System.Drawing.Point(120, 162)
        Me.edtCustomer.Name = "edtCustomer"
        Me.edtCustomer.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtCustomer.Properties.Appearance.Options.UseForeColor = True
        Me.edtCustomer.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtCustomer.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtCustomer.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.edtCustomer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtCustomer.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.edtCustomer.Size = New System.Drawing.Size(120, 23)
        Me.edtCustomer.TabIndex = 71
        Me.edtCustomer.TypeCode = "TS_CUSTOMER"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(37, 189)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 21)
        Me.Label3.TabIndex = 72
        Me.Label3.Text = "品牌"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(37, 216)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 21)
        Me.Label4.TabIndex = 74
        Me.Label4.Text = "装车地"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.Location = New System.Drawing.Point(120, 381)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(141, 47)
        Me.Label5.TabIndex = 76
        Me.Label5.Text = "提车备注" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtAddress
        '
        Me.edtAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.edtAddress.Location = New System.Drawing.Point(267, 379)
        Me.edtAddress.Name = "edtAddress"
        Me.edtAddress.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtAddress.Properties.Appearance.Options.UseForeColor = True
        Me.edtAddress.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtAddress.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtAddress.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.edtAddress.Size = New System.Drawing.Size(360, 50)
        Me.edtAddress.TabIndex = 77
        '
        'edtTruck
        '
        Me.edtTruck.EditValue = "车牌号"
        Me.edtTruck.EnterMoveNextControl = True
        Me.edtTruck.Location = New System.Drawing.Point(328, 28)
        Me.edtTruck.Name = "edtTruck"
        Me.edtTruck.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtTruck.Properties.Appearance.Options.UseForeColor = True
        Me.edtTruck.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtTruck.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtTruck.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.edtTruck.Properties.ReadOnly = True
        Me.edtTruck.Size = New System.Drawing.Size(61, 23)
        Me.edtTruck.TabIndex = 84
        Me.edtTruck.Tag = "IFM_JOB_TRANS.TRUCK_NO"
        '
        'edtTruckModel
        '
        Me.edtTruckModel.EditValue = "车型"
        Me.edtTruckModel.EnterMoveNextControl = True
        Me.edtTruckModel.Location = New System.Drawing.Point(395, 28)
        Me.edtTruckModel.Name = "edtTruckModel"
        Me.edtTruckModel.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtTruckModel.Properties.Appearance.Options.UseForeColor = True
        Me.edtTruckModel.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtTruckModel.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtTruckModel.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.edtTruckModel.Properties.ReadOnly = True
        Me.edtTruckModel.Size = New System.Drawing.Size(80, 23)
        Me.edtTruckModel.TabIndex = 85
        Me.edtTruckModel.Tag = "IFM_JOB_TRANS.TRUCK_MODEL"
        '
        'edtCarModel
        '
        Me.edtCarModel.EditValue = ""
        Me.edtCarModel.EnterMoveNextControl = True
        Me.edtCarModel.Location = New System.Drawing.Point(120, 270)
        Me.edtCarModel.Name = "edtCarModel"
        Me.edtCarModel.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtCarModel.Properties.Appearance.Options.UseForeColor = True
        Me.edtCarModel.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtCarModel.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtCarModel.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.edtCarModel.Size = New System.Drawing.Size(120, 23)
        Me.edtCarModel.TabIndex = 89
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(37, 270)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(76, 21)
        Me.Label9.TabIndex = 88
        Me.Label9.Text = "车型"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(37, 246)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 17)
        Me.Label10.TabIndex = 86
        Me.Label10.Text = "目的地"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtMuti
        '
        Me.edtMuti.EditValue = "1"
        Me.edtMuti.EnterMoveNextControl = True
        Me.edtMuti.Location = New System.Drawing.Point(735, 364)
        Me.edtMuti.Name = "edtMuti"
        Me.edtMuti.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtMuti.Properties.Appearance.Options.UseForeColor = True
        Me.edtMuti.Properties.Appearance.Options.UseTextOptions = True
        Me.edtMuti.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.edtMuti.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtMuti.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtMuti.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.edtMuti.Properties.MaxLength = 2
        Me.edtMuti.Size = New System.Drawing.Size(61, 23)
        Me.edtMuti.TabIndex = 91
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(652, 364)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(76, 21)
        Me.Label8.TabIndex = 90
        Me.Label8.Text = "板数"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'edtDel
        '
        Me.edtDel.EnterMoveNextControl = True
        Me.edtDel.Location = New System.Drawing.Point(120, 243)
        Me.edtDel.Name = "edtDel"
        Me.edtDel.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtDel.Properties.Appearance.Options.UseForeColor = True
        Me.edtDel.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtDel.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtDel.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.edtDel.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtDel.Size = New System.Drawing.Size(120, 23)
        Me.edtDel.TabIndex = 92
        Me.edtDel.TypeCode = ""
        '
        'edtPol
        '
        Me.edtPol.EnterMoveNextControl = True
        Me.edtPol.Location = New System.Drawing.Point(120, 216)
        Me.edtPol.Name = "edtPol"
        Me.edtPol.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtPol.Properties.Appearance.Options.UseForeColor = True
        Me.edtPol.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtPol.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtPol.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.edtPol.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtPol.Size = New System.Drawing.Size(120, 23)
        Me.edtPol.TabIndex = 93
        Me.edtPol.TypeCode = ""
        '
        'edtTransDate
        '
        Me.edtTransDate.EditValue = Nothing
        Me.edtTransDate.EnterMoveNextControl = True
        Me.edtTransDate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.edtTransDate.Location = New System.Drawing.Point(670, 28)
        Me.edtTransDate.Name = "edtTransDate"
        Me.edtTransDate.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtTransDate.Properties.Appearance.Options.UseForeColor = True
        Me.edtTransDate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtTransDate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtTransDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.edtTransDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtTransDate.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.edtTransDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtTransDate.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.edtTransDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtTransDate.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.edtTransDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtTransDate.Size = New System.Drawing.Size(116, 23)
        Me.edtTransDate.TabIndex = 94
        Me.edtTransDate.Tag = "IFM_JOB_TRANS.TRANS_DATE"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(578, 28)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(71, 21)
        Me.Label11.TabIndex = 95
        Me.Label11.Text = "运输日期"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtBrand
        '
        Me.edtBrand.EnterMoveNextControl = True
        Me.edtBrand.Location = New System.Drawing.Point(120, 189)
        Me.edtBrand.Name = "edtBrand"
        Me.edtBrand.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtBrand.Properties.Appearance.Options.UseForeColor = True
        Me.edtBrand.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtBrand.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtBrand.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.edtBrand.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtBrand.Size = New System.Drawing.Size(120, 23)
        Me.edtBrand.TabIndex = 96
        Me.edtBrand.TypeCode = ""
        '
        'edtSelDriver
        '
        Me.edtSelDriver.EnterMoveNextControl = True
        Me.edtSelDriver.Location = New System.Drawing.Point(120, 28)
        Me.edtSelDriver.Name = "edtSelDriver"
        Me.edtSelDriver.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.edtSelDriver.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtSelDriver.Properties.Appearance.Options.UseForeColor = True
        Me.edtSelDriver.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtSelDriver.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtSelDriver.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.edtSelDriver.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtSelDriver.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("INTER_NO", 60, "车号"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SEQ_NO", 60, "排序号"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DRIVER_NAME", 60, "姓名"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("TRUCK_NO", 100, "车牌号"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("TRUCK_MODEL", 60, "车型"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("SUPPLIER_NAME", 80, "所属车队"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("B_APP", 60, "小程序")})
        Me.edtSelDriver.Properties.DisplayMember = "DRIVER_NAME"
        Me.edtSelDriver.Properties.DropDownRows = 20
        Me.edtSelDriver.Properties.ImmediatePopup = True
        Me.edtSelDriver.Properties.NullText = ""
        Me.edtSelDriver.Properties.PopupWidth = 400
        Me.edtSelDriver.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.edtSelDriver.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.edtSelDriver.Properties.ValueMember = "INTER_ID"
        Me.edtSelDriver.Size = New System.Drawing.Size(116, 23)
        Me.edtSelDriver.TabIndex = 134
        '
        'edtDriver
        '
        Me.edtDriver.EditValue = "司机"
        Me.edtDriver.EnterMoveNextControl = True
        Me.edtDriver.Location = New System.Drawing.Point(481, 28)
        Me.edtDriver.Name = "edtDriver"
        Me.edtDriver.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtDriver.Properties.Appearance.Options.UseForeColor = True
        Me.edtDriver.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtDriver.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtDriver.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.edtDriver.Properties.ReadOnly = True
        Me.edtDriver.Size = New System.Drawing.Size(80, 23)
        Me.edtDriver.TabIndex = 85
        Me.edtDriver.Tag = "IFM_JOB_TRANS.TRUCK_MODEL"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(43, 28)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(71, 21)
        Me.Label12.TabIndex = 135
        Me.Label12.Text = "快捷录入"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblApp
        '
        Me.lblApp.BackColor = System.Drawing.Color.Gold
        Me.lblApp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblApp.Location = New System.Drawing.Point(395, 52)
        Me.lblApp.Name = "lblApp"
        Me.lblApp.Size = New System.Drawing.Size(166, 21)
        Me.lblApp.TabIndex = 136
        Me.lblApp.Text = "已绑定小程序"
        Me.lblApp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblApp.Visible = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(578, 55)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 21)
        Me.Label6.TabIndex = 138
        Me.Label6.Text = "客户下单日期"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtOrderDate
        '
        Me.edtOrderDate.EditValue = Nothing
        Me.edtOrderDate.EnterMoveNextControl = True
        Me.edtOrderDate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.edtOrderDate.Location = New System.Drawing.Point(670, 55)
        Me.edtOrderDate.Name = "edtOrderDate"
        Me.edtOrderDate.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtOrderDate.Properties.Appearance.Options.UseForeColor = True
        Me.edtOrderDate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtOrderDate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtOrderDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.edtOrderDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtOrderDate.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.edtOrderDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtOrderDate.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.edtOrderDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtOrderDate.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.edtOrderDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtOrderDate.Size = New System.Drawing.Size(116, 23)
        Me.edtOrderDate.TabIndex = 137
        Me.edtOrderDate.Tag = "IFM_JOB_TRANS.TRANS_DATE"
        '
        'edtGroupName
        '
        Me.edtGroupName.EditValue = "车牌号"
        Me.edtGroupName.EnterMoveNextControl = True
        Me.edtGroupName.Location = New System.Drawing.Point(242, 28)
        Me.edtGroupName.Name = "edtGroupName"
        Me.edtGroupName.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtGroupName.Properties.Appearance.Options.UseForeColor = True
        Me.edtGroupName.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtGroupName.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtGroupName.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.edtGroupName.Properties.ReadOnly = True
        Me.edtGroupName.Size = New System.Drawing.Size(80, 23)
        Me.edtGroupName.TabIndex = 139
        Me.edtGroupName.Tag = "IFM_JOB_TRANS.GROUP_NAME"
        '
        'frmZi
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.ClientSize = New System.Drawing.Size(837, 437)
        Me.Controls.Add(Me.edtGroupName)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.edtOrderDate)
        Me.Controls.Add(Me.lblApp)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.edtSelDriver)
        Me.Controls.Add(Me.edtBrand)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.edtTransDate)
        Me.Controls.Add(Me.edtPol)
        Me.Controls.Add(Me.edtDel)
        Me.Controls.Add(Me.edtMuti)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.edtCarModel)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.edtTruck)
        Me.Controls.Add(Me.edtDriver)
        Me.Controls.Add(Me.edtTruckModel)
        Me.Controls.Add(Me.edtAddress)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.edtCustomer)
        Me.Controls.Add(Me.btnAddCar)
        Me.Controls.Add(Me.grdList)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnMinus)
        Me.Controls.Add(Me.edtNum)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CCancelButton1)
        Me.Controls.Add(Me.CConfirmButton1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZi"
        Me.Text = "创建短驳派车单"
        CType(Me.edtNum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grvlist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCustomer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTruck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTruckModel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCarModel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtMuti.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtPol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTransDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTransDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtBrand.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtSelDriver.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDriver.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtOrderDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtOrderDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtGroupName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CConfirmButton1 As TMS.GUI.Control.CConfirmButton
    Friend WithEvents CCancelButton1 As TMS.GUI.Control.CCancelButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents edtNum As TMS.GUI.Control.CTextEdit
    Friend WithEvents btnMinus As TMS.GUI.Control.CButton
    Friend WithEvents btnAdd As TMS.GUI.Control.CButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents grdList As TMS.GUI.Control.CGridControl
    Friend WithEvents grvlist As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnAddCar As TMS.GUI.Control.CButton
    Friend WithEvents edtCustomer As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemHyperLinkEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents edtAddress As TMS.GUI.Control.CMemoEdit
    Friend WithEvents edtTruck As TMS.GUI.Control.CTextEdit
    Friend WithEvents edtTruckModel As TMS.GUI.Control.CTextEdit
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents edtCarModel As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents edtMuti As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents edtDel As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents edtPol As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents edtTransDate As TMS.GUI.Control.CDateEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents edtBrand As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents edtSelDriver As TMS.GUI.Control.CLookupEdit
    Friend WithEvents edtDriver As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblApp As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents edtOrderDate As TMS.GUI.Control.CDateEdit
    Friend WithEvents edtGroupName As TMS.GUI.Control.CTextEdit
End Class
