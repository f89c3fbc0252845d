<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCombineTrans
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
        Me.components = New System.ComponentModel.Container
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Me.grdData = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.CRefreshButton1 = New TMS.GUI.Control.CRefreshButton
        Me.CCancelButton1 = New TMS.GUI.Control.CCancelButton
        Me.edtKey = New TMS.GUI.Control.CTextEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.edtTransNo = New TMS.GUI.Control.CTextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.edtDriver = New TMS.GUI.Control.CTextEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.edtTruckNo = New TMS.GUI.Control.CTextEdit
        Me.edtTransDate = New TMS.GUI.Control.CDateTimeEdit(Me.components)
        Me.CButton1 = New TMS.GUI.Control.CButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.edtCurrNo = New TMS.GUI.Control.CTextEdit
        Me.Label7 = New System.Windows.Forms.Label
        Me.edtCreateBy = New TMS.GUI.Control.CTextEdit
        Me.Label8 = New System.Windows.Forms.Label
        Me.edtCreateDate = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.Label9 = New System.Windows.Forms.Label
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtKey.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTransNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDriver.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTruckNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTransDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTransDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCurrNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCreateBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCreateDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCreateDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.grdData.Location = New System.Drawing.Point(12, 131)
        Me.grdData.MainView = Me.GridView1
        Me.grdData.Name = "grdData"
        Me.grdData.QuickUpdateView = False
        Me.grdData.ShowRowNumber = True
        Me.grdData.Size = New System.Drawing.Size(771, 227)
        Me.grdData.TabIndex = 0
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
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5})
        Me.GridView1.GridControl = Me.grdData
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
        Me.GridColumn1.Caption = "客户名称"
        Me.GridColumn1.FieldName = "CUSTOMER"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "品牌"
        Me.GridColumn2.FieldName = "BRAND"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "车架号"
        Me.GridColumn3.FieldName = "VIN"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "装车地"
        Me.GridColumn4.FieldName = "POL"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "目的地"
        Me.GridColumn5.FieldName = "DEL"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        '
        'CRefreshButton1
        '
        Me.CRefreshButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CRefreshButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CRefreshButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CRefreshButton1.Appearance.Options.UseBackColor = True
        Me.CRefreshButton1.Appearance.Options.UseBorderColor = True
        Me.CRefreshButton1.Appearance.Options.UseForeColor = True
        Me.CRefreshButton1.ButtonColor = TMS.GUI.Control.buttonColor.blue
        Me.CRefreshButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CRefreshButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CRefreshButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.CRefreshButton1.Location = New System.Drawing.Point(265, 15)
        Me.CRefreshButton1.Name = "CRefreshButton1"
        Me.CRefreshButton1.Size = New System.Drawing.Size(80, 30)
        Me.CRefreshButton1.TabIndex = 1
        Me.CRefreshButton1.Text = "查询(&R)"
        '
        'CCancelButton1
        '
        Me.CCancelButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CCancelButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CCancelButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CCancelButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CCancelButton1.Appearance.Options.UseBackColor = True
        Me.CCancelButton1.Appearance.Options.UseBorderColor = True
        Me.CCancelButton1.Appearance.Options.UseForeColor = True
        Me.CCancelButton1.ButtonColor = TMS.GUI.Control.buttonColor.common
        Me.CCancelButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CCancelButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCancelButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.CCancelButton1.Location = New System.Drawing.Point(703, 396)
        Me.CCancelButton1.Name = "CCancelButton1"
        Me.CCancelButton1.Size = New System.Drawing.Size(80, 30)
        Me.CCancelButton1.TabIndex = 3
        Me.CCancelButton1.Text = "取消(&C)"
        '
        'edtKey
        '
        Me.edtKey.EnterMoveNextControl = True
        Me.edtKey.Location = New System.Drawing.Point(109, 22)
        Me.edtKey.Name = "edtKey"
        Me.edtKey.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtKey.Properties.Appearance.Options.UseForeColor = True
        Me.edtKey.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtKey.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtKey.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.edtKey.Size = New System.Drawing.Size(138, 23)
        Me.edtKey.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(24, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 17)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "搜索派车单号"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(30, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 17)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "派车单号"
        '
        'edtTransNo
        '
        Me.edtTransNo.EnterMoveNextControl = True
        Me.edtTransNo.Location = New System.Drawing.Point(109, 61)
        Me.edtTransNo.Name = "edtTransNo"
        Me.edtTransNo.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtTransNo.Properties.Appearance.Options.UseForeColor = True
        Me.edtTransNo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtTransNo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtTransNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.edtTransNo.Properties.ReadOnly = True
        Me.edtTransNo.Size = New System.Drawing.Size(138, 23)
        Me.edtTransNo.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(30, 94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 17)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "司机"
        '
        'edtDriver
        '
        Me.edtDriver.EnterMoveNextControl = True
        Me.edtDriver.Location = New System.Drawing.Point(109, 90)
        Me.edtDriver.Name = "edtDriver"
        Me.edtDriver.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtDriver.Properties.Appearance.Options.UseForeColor = True
        Me.edtDriver.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtDriver.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtDriver.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.edtDriver.Properties.ReadOnly = True
        Me.edtDriver.Size = New System.Drawing.Size(138, 23)
        Me.edtDriver.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(283, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 17)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "运输日期"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(283, 94)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 17)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "车牌号"
        '
        'edtTruckNo
        '
        Me.edtTruckNo.EnterMoveNextControl = True
        Me.edtTruckNo.Location = New System.Drawing.Point(362, 90)
        Me.edtTruckNo.Name = "edtTruckNo"
        Me.edtTruckNo.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtTruckNo.Properties.Appearance.Options.UseForeColor = True
        Me.edtTruckNo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtTruckNo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtTruckNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.edtTruckNo.Properties.ReadOnly = True
        Me.edtTruckNo.Size = New System.Drawing.Size(138, 23)
        Me.edtTruckNo.TabIndex = 12
        '
        'edtTransDate
        '
        Me.edtTransDate.EditValue = Nothing
        Me.edtTransDate.EnterMoveNextControl = True
        Me.edtTransDate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.edtTransDate.Location = New System.Drawing.Point(362, 61)
        Me.edtTransDate.Name = "edtTransDate"
        Me.edtTransDate.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtTransDate.Properties.Appearance.Options.UseForeColor = True
        Me.edtTransDate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtTransDate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtTransDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.edtTransDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "", Nothing, Nothing, True)})
        Me.edtTransDate.Properties.DisplayFormat.FormatString = "yyyy-MM-dd HH:mm"
        Me.edtTransDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtTransDate.Properties.EditFormat.FormatString = "yyyy-MM-dd HH:mm"
        Me.edtTransDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtTransDate.Properties.mask.EditMask = "yyyy-MM-dd HH:mm"
        Me.edtTransDate.Properties.ReadOnly = True
        Me.edtTransDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtTransDate.Size = New System.Drawing.Size(138, 23)
        Me.edtTransDate.TabIndex = 14
        '
        'CButton1
        '
        Me.CButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton1.Appearance.Options.UseBackColor = True
        Me.CButton1.Appearance.Options.UseBorderColor = True
        Me.CButton1.Appearance.Options.UseForeColor = True
        Me.CButton1.ButtonColor = TMS.GUI.Control.buttonColor.common
        Me.CButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton1.Location = New System.Drawing.Point(510, 396)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(178, 30)
        Me.CButton1.TabIndex = 15
        Me.CButton1.Text = "合并入当前派车单"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(255, 406)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 17)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "当前派车单号"
        '
        'edtCurrNo
        '
        Me.edtCurrNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtCurrNo.EnterMoveNextControl = True
        Me.edtCurrNo.Location = New System.Drawing.Point(353, 402)
        Me.edtCurrNo.Name = "edtCurrNo"
        Me.edtCurrNo.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtCurrNo.Properties.Appearance.Options.UseForeColor = True
        Me.edtCurrNo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtCurrNo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtCurrNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.edtCurrNo.Properties.ReadOnly = True
        Me.edtCurrNo.Size = New System.Drawing.Size(138, 23)
        Me.edtCurrNo.TabIndex = 16
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(515, 65)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 17)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "派单人"
        '
        'edtCreateBy
        '
        Me.edtCreateBy.EnterMoveNextControl = True
        Me.edtCreateBy.Location = New System.Drawing.Point(594, 61)
        Me.edtCreateBy.Name = "edtCreateBy"
        Me.edtCreateBy.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtCreateBy.Properties.Appearance.Options.UseForeColor = True
        Me.edtCreateBy.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtCreateBy.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtCreateBy.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.edtCreateBy.Properties.ReadOnly = True
        Me.edtCreateBy.Size = New System.Drawing.Size(138, 23)
        Me.edtCreateBy.TabIndex = 18
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(515, 94)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 17)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "制单日期"
        '
        'edtCreateDate
        '
        Me.edtCreateDate.EditValue = Nothing
        Me.edtCreateDate.EnterMoveNextControl = True
        Me.edtCreateDate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.edtCreateDate.Location = New System.Drawing.Point(594, 90)
        Me.edtCreateDate.Name = "edtCreateDate"
        Me.edtCreateDate.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtCreateDate.Properties.Appearance.Options.UseForeColor = True
        Me.edtCreateDate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtCreateDate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtCreateDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.edtCreateDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject4, "", Nothing, Nothing, True)})
        Me.edtCreateDate.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.edtCreateDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtCreateDate.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.edtCreateDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtCreateDate.Properties.mask.EditMask = "yyyy-MM-dd"
        Me.edtCreateDate.Properties.ReadOnly = True
        Me.edtCreateDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtCreateDate.Size = New System.Drawing.Size(138, 23)
        Me.edtCreateDate.TabIndex = 22
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("新宋体", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(382, 361)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 24)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "↓↓↓"
        '
        'frmCombineTrans
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(795, 437)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.edtCreateDate)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.edtCreateBy)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.edtCurrNo)
        Me.Controls.Add(Me.CButton1)
        Me.Controls.Add(Me.edtTransDate)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.edtTruckNo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.edtDriver)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.edtTransNo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.edtKey)
        Me.Controls.Add(Me.CCancelButton1)
        Me.Controls.Add(Me.CRefreshButton1)
        Me.Controls.Add(Me.grdData)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.LookAndFeel.SkinName = "Lilian"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCombineTrans"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "合并其他派车单"
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtKey.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTransNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDriver.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTruckNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTransDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTransDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCurrNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCreateBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCreateDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCreateDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdData As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CRefreshButton1 As TMS.GUI.Control.CRefreshButton
    Friend WithEvents CCancelButton1 As TMS.GUI.Control.CCancelButton
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents edtKey As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents edtTransNo As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents edtDriver As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents edtTruckNo As TMS.GUI.Control.CTextEdit
    Friend WithEvents edtTransDate As TMS.GUI.Control.CDateTimeEdit
    Friend WithEvents CButton1 As TMS.GUI.Control.CButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents edtCurrNo As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents edtCreateBy As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents edtCreateDate As TMS.GUI.Control.CDateEdit
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
