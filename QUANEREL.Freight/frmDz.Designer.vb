<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDz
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
        Me.grdData = New TMS.GUI.Control.CGridControl(Me.components)
        Me.gv = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col开票金额1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col不含税价1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col含税价1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col开票金额2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col开票金额3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col不含税价2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col不含税价3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col含税价2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.col含税价3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.CButton1 = New TMS.GUI.Control.CButton
        Me.chkKaipiao = New DevExpress.XtraEditors.CheckEdit
        Me.CheckEdit2 = New DevExpress.XtraEditors.CheckEdit
        Me.CheckEdit3 = New DevExpress.XtraEditors.CheckEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.CButton2 = New TMS.GUI.Control.CButton
        Me.CCloseButton1 = New TMS.GUI.Control.CCloseButton
        Me.chkError = New DevExpress.XtraEditors.CheckEdit
        Me.CButton3 = New TMS.GUI.Control.CButton
        Me.chkZhengchang = New DevExpress.XtraEditors.CheckEdit
        Me.chkAll = New DevExpress.XtraEditors.CheckEdit
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.CButton4 = New TMS.GUI.Control.CButton
        Me.lblAmount = New System.Windows.Forms.Label
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKaipiao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkError.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkZhengchang.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.grdData.Location = New System.Drawing.Point(12, 12)
        Me.grdData.MainView = Me.gv
        Me.grdData.Name = "grdData"
        Me.grdData.QuickUpdateView = False
        Me.grdData.ShowRowNumber = True
        Me.grdData.Size = New System.Drawing.Size(998, 486)
        Me.grdData.TabIndex = 0
        Me.grdData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gv})
        '
        'gv
        '
        Me.gv.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gv.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gv.Appearance.FocusedRow.Options.UseBackColor = True
        Me.gv.Appearance.FocusedRow.Options.UseFont = True
        Me.gv.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gv.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.gv.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gv.Appearance.OddRow.Options.UseBackColor = True
        Me.gv.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gv.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.gv.Appearance.Row.Options.UseFont = True
        Me.gv.Appearance.Row.Options.UseForeColor = True
        Me.gv.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gv.Appearance.SelectedRow.Options.UseBackColor = True
        Me.gv.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.gv.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.col开票金额1, Me.col不含税价1, Me.col含税价1, Me.GridColumn7, Me.col开票金额2, Me.col开票金额3, Me.col不含税价2, Me.col不含税价3, Me.col含税价2, Me.col含税价3, Me.GridColumn14, Me.GridColumn15})
        Me.gv.GridControl = Me.grdData
        Me.gv.GroupRowHeight = 28
        Me.gv.IndicatorWidth = 40
        Me.gv.Name = "gv"
        Me.gv.OptionsBehavior.Editable = False
        Me.gv.OptionsPrint.AutoWidth = False
        Me.gv.OptionsView.ColumnAutoWidth = False
        Me.gv.OptionsView.EnableAppearanceOddRow = True
        Me.gv.OptionsView.ShowFooter = True
        Me.gv.OptionsView.ShowGroupPanel = False
        Me.gv.RowHeight = 28
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "客户名称"
        Me.GridColumn1.FieldName = "客户名称"
        Me.GridColumn1.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 95
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "车架号"
        Me.GridColumn2.FieldName = "车架号"
        Me.GridColumn2.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count)})
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 100
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "客户运单号"
        Me.GridColumn3.FieldName = "客户运单号"
        Me.GridColumn3.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 104
        '
        'col开票金额1
        '
        Me.col开票金额1.AppearanceCell.Options.UseTextOptions = True
        Me.col开票金额1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col开票金额1.AppearanceHeader.Options.UseTextOptions = True
        Me.col开票金额1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col开票金额1.Caption = "对账单开票金额"
        Me.col开票金额1.FieldName = "开票金额"
        Me.col开票金额1.Name = "col开票金额1"
        Me.col开票金额1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.col开票金额1.Visible = True
        Me.col开票金额1.VisibleIndex = 5
        Me.col开票金额1.Width = 112
        '
        'col不含税价1
        '
        Me.col不含税价1.AppearanceCell.Options.UseTextOptions = True
        Me.col不含税价1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col不含税价1.AppearanceHeader.Options.UseTextOptions = True
        Me.col不含税价1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col不含税价1.Caption = "对账单不含税价"
        Me.col不含税价1.FieldName = "不含税价"
        Me.col不含税价1.Name = "col不含税价1"
        Me.col不含税价1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.col不含税价1.Width = 102
        '
        'col含税价1
        '
        Me.col含税价1.AppearanceCell.Options.UseTextOptions = True
        Me.col含税价1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col含税价1.AppearanceHeader.Options.UseTextOptions = True
        Me.col含税价1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col含税价1.Caption = "对账单含税价"
        Me.col含税价1.FieldName = "含税价"
        Me.col含税价1.Name = "col含税价1"
        Me.col含税价1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.col含税价1.Width = 100
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "车架号匹配"
        Me.GridColumn7.FieldName = "系统车架号匹配"
        Me.GridColumn7.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 4
        Me.GridColumn7.Width = 89
        '
        'col开票金额2
        '
        Me.col开票金额2.AppearanceCell.Options.UseTextOptions = True
        Me.col开票金额2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col开票金额2.AppearanceHeader.Options.UseTextOptions = True
        Me.col开票金额2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col开票金额2.Caption = "系统开票金额"
        Me.col开票金额2.FieldName = "系统开票金额"
        Me.col开票金额2.Name = "col开票金额2"
        Me.col开票金额2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.col开票金额2.Visible = True
        Me.col开票金额2.VisibleIndex = 6
        Me.col开票金额2.Width = 100
        '
        'col开票金额3
        '
        Me.col开票金额3.AppearanceCell.Options.UseTextOptions = True
        Me.col开票金额3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col开票金额3.AppearanceHeader.Options.UseTextOptions = True
        Me.col开票金额3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col开票金额3.Caption = "差额-开票金额"
        Me.col开票金额3.FieldName = "差额开票金额"
        Me.col开票金额3.Name = "col开票金额3"
        Me.col开票金额3.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.col开票金额3.Visible = True
        Me.col开票金额3.VisibleIndex = 7
        Me.col开票金额3.Width = 100
        '
        'col不含税价2
        '
        Me.col不含税价2.AppearanceCell.Options.UseTextOptions = True
        Me.col不含税价2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col不含税价2.AppearanceHeader.Options.UseTextOptions = True
        Me.col不含税价2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col不含税价2.Caption = "系统不含税价"
        Me.col不含税价2.FieldName = "系统不含税价"
        Me.col不含税价2.Name = "col不含税价2"
        Me.col不含税价2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.col不含税价2.Width = 100
        '
        'col不含税价3
        '
        Me.col不含税价3.AppearanceCell.Options.UseTextOptions = True
        Me.col不含税价3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col不含税价3.AppearanceHeader.Options.UseTextOptions = True
        Me.col不含税价3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col不含税价3.Caption = "差额-不含税价"
        Me.col不含税价3.FieldName = "差额不含税价"
        Me.col不含税价3.Name = "col不含税价3"
        Me.col不含税价3.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.col不含税价3.Width = 100
        '
        'col含税价2
        '
        Me.col含税价2.AppearanceCell.Options.UseTextOptions = True
        Me.col含税价2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col含税价2.AppearanceHeader.Options.UseTextOptions = True
        Me.col含税价2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col含税价2.Caption = "系统含税价"
        Me.col含税价2.FieldName = "系统含税价"
        Me.col含税价2.Name = "col含税价2"
        Me.col含税价2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.col含税价2.Width = 100
        '
        'col含税价3
        '
        Me.col含税价3.AppearanceCell.Options.UseTextOptions = True
        Me.col含税价3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col含税价3.AppearanceHeader.Options.UseTextOptions = True
        Me.col含税价3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.col含税价3.Caption = "差额-含税价"
        Me.col含税价3.FieldName = "差额含税价"
        Me.col含税价3.Name = "col含税价3"
        Me.col含税价3.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum)})
        Me.col含税价3.Width = 100
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn14.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn14.Caption = "系统结算状态"
        Me.GridColumn14.FieldName = "结算状态"
        Me.GridColumn14.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 3
        Me.GridColumn14.Width = 103
        '
        'GridColumn15
        '
        Me.GridColumn15.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn15.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn15.Caption = "核对异常备注"
        Me.GridColumn15.FieldName = "核对异常备注"
        Me.GridColumn15.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.[Right]
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 8
        Me.GridColumn15.Width = 178
        '
        'CButton1
        '
        Me.CButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CButton1.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton1.Appearance.BorderColor = System.Drawing.Color.Gainsboro
        Me.CButton1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CButton1.Appearance.Options.UseBackColor = True
        Me.CButton1.Appearance.Options.UseBorderColor = True
        Me.CButton1.Appearance.Options.UseForeColor = True
        Me.CButton1.ButtonColor = TMS.GUI.Control.buttonColor.GRAY
        Me.CButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton1.Location = New System.Drawing.Point(425, 509)
        Me.CButton1.Margin = New System.Windows.Forms.Padding(6)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(136, 30)
        Me.CButton1.TabIndex = 1
        Me.CButton1.Text = "导出对账结果"
        '
        'chkKaipiao
        '
        Me.chkKaipiao.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkKaipiao.EditValue = True
        Me.chkKaipiao.Location = New System.Drawing.Point(291, 513)
        Me.chkKaipiao.Name = "chkKaipiao"
        Me.chkKaipiao.Properties.Caption = "开票金额"
        Me.chkKaipiao.Size = New System.Drawing.Size(75, 19)
        Me.chkKaipiao.TabIndex = 2
        '
        'CheckEdit2
        '
        Me.CheckEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckEdit2.Location = New System.Drawing.Point(129, 513)
        Me.CheckEdit2.Name = "CheckEdit2"
        Me.CheckEdit2.Properties.Caption = "不含税价"
        Me.CheckEdit2.Size = New System.Drawing.Size(75, 19)
        Me.CheckEdit2.TabIndex = 3
        '
        'CheckEdit3
        '
        Me.CheckEdit3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckEdit3.Location = New System.Drawing.Point(213, 513)
        Me.CheckEdit3.Name = "CheckEdit3"
        Me.CheckEdit3.Properties.Caption = "含税价"
        Me.CheckEdit3.Size = New System.Drawing.Size(64, 19)
        Me.CheckEdit3.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(27, 515)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 17)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "显示核对项目："
        '
        'CButton2
        '
        Me.CButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CButton2.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton2.Appearance.BorderColor = System.Drawing.Color.Gainsboro
        Me.CButton2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CButton2.Appearance.Options.UseBackColor = True
        Me.CButton2.Appearance.Options.UseBorderColor = True
        Me.CButton2.Appearance.Options.UseForeColor = True
        Me.CButton2.ButtonColor = TMS.GUI.Control.buttonColor.GRAY
        Me.CButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton2.Location = New System.Drawing.Point(567, 509)
        Me.CButton2.Margin = New System.Windows.Forms.Padding(6)
        Me.CButton2.Name = "CButton2"
        Me.CButton2.Size = New System.Drawing.Size(143, 30)
        Me.CButton2.TabIndex = 6
        Me.CButton2.Text = "覆盖系统开票金额"
        '
        'CCloseButton1
        '
        Me.CCloseButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CCloseButton1.Appearance.BackColor = System.Drawing.Color.White
        Me.CCloseButton1.Appearance.BorderColor = System.Drawing.Color.Gainsboro
        Me.CCloseButton1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CCloseButton1.Appearance.Options.UseBackColor = True
        Me.CCloseButton1.Appearance.Options.UseBorderColor = True
        Me.CCloseButton1.Appearance.Options.UseForeColor = True
        Me.CCloseButton1.ButtonColor = TMS.GUI.Control.buttonColor.GRAY
        Me.CCloseButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CCloseButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCloseButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.CCloseButton1.Location = New System.Drawing.Point(930, 545)
        Me.CCloseButton1.Margin = New System.Windows.Forms.Padding(6)
        Me.CCloseButton1.Name = "CCloseButton1"
        Me.CCloseButton1.Size = New System.Drawing.Size(80, 30)
        Me.CCloseButton1.TabIndex = 7
        Me.CCloseButton1.Text = "关闭(&C)"
        '
        'chkError
        '
        Me.chkError.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkError.Location = New System.Drawing.Point(28, 550)
        Me.chkError.Name = "chkError"
        Me.chkError.Properties.Caption = "只显示核对异常"
        Me.chkError.Properties.RadioGroupIndex = 8
        Me.chkError.Size = New System.Drawing.Size(118, 19)
        Me.chkError.TabIndex = 8
        Me.chkError.TabStop = False
        '
        'CButton3
        '
        Me.CButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CButton3.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton3.Appearance.BorderColor = System.Drawing.Color.Gainsboro
        Me.CButton3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CButton3.Appearance.Options.UseBackColor = True
        Me.CButton3.Appearance.Options.UseBorderColor = True
        Me.CButton3.Appearance.Options.UseForeColor = True
        Me.CButton3.ButtonColor = TMS.GUI.Control.buttonColor.GRAY
        Me.CButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton3.Location = New System.Drawing.Point(573, 545)
        Me.CButton3.Margin = New System.Windows.Forms.Padding(6)
        Me.CButton3.Name = "CButton3"
        Me.CButton3.Size = New System.Drawing.Size(286, 30)
        Me.CButton3.TabIndex = 9
        Me.CButton3.Text = "根据系统开票金额生成结算单"
        '
        'chkZhengchang
        '
        Me.chkZhengchang.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkZhengchang.Location = New System.Drawing.Point(159, 550)
        Me.chkZhengchang.Name = "chkZhengchang"
        Me.chkZhengchang.Properties.Caption = "只显示核对正常"
        Me.chkZhengchang.Properties.RadioGroupIndex = 8
        Me.chkZhengchang.Size = New System.Drawing.Size(118, 19)
        Me.chkZhengchang.TabIndex = 10
        Me.chkZhengchang.TabStop = False
        '
        'chkAll
        '
        Me.chkAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkAll.EditValue = True
        Me.chkAll.Location = New System.Drawing.Point(291, 550)
        Me.chkAll.Name = "chkAll"
        Me.chkAll.Properties.Caption = "显示全部"
        Me.chkAll.Properties.RadioGroupIndex = 8
        Me.chkAll.Size = New System.Drawing.Size(75, 19)
        Me.chkAll.TabIndex = 11
        '
        'AlertControl1
        '
        Me.AlertControl1.AutoFormDelay = 3000
        Me.AlertControl1.FormMaxCount = 3
        Me.AlertControl1.FormShowingEffect = DevExpress.XtraBars.Alerter.AlertFormShowingEffect.SlideVertical
        '
        'CButton4
        '
        Me.CButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CButton4.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton4.Appearance.BorderColor = System.Drawing.Color.Gainsboro
        Me.CButton4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CButton4.Appearance.Options.UseBackColor = True
        Me.CButton4.Appearance.Options.UseBorderColor = True
        Me.CButton4.Appearance.Options.UseForeColor = True
        Me.CButton4.ButtonColor = TMS.GUI.Control.buttonColor.GRAY
        Me.CButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton4.Location = New System.Drawing.Point(716, 509)
        Me.CButton4.Margin = New System.Windows.Forms.Padding(6)
        Me.CButton4.Name = "CButton4"
        Me.CButton4.Size = New System.Drawing.Size(143, 30)
        Me.CButton4.TabIndex = 12
        Me.CButton4.Text = "覆盖系统运单号"
        '
        'lblAmount
        '
        Me.lblAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAmount.AutoSize = True
        Me.lblAmount.Location = New System.Drawing.Point(431, 552)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(80, 17)
        Me.lblAmount.TabIndex = 13
        Me.lblAmount.Text = "总开票金额："
        '
        'frmDz
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.ClientSize = New System.Drawing.Size(1022, 602)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.CButton4)
        Me.Controls.Add(Me.chkAll)
        Me.Controls.Add(Me.chkZhengchang)
        Me.Controls.Add(Me.CButton3)
        Me.Controls.Add(Me.chkError)
        Me.Controls.Add(Me.CCloseButton1)
        Me.Controls.Add(Me.CButton2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CheckEdit3)
        Me.Controls.Add(Me.CheckEdit2)
        Me.Controls.Add(Me.chkKaipiao)
        Me.Controls.Add(Me.CButton1)
        Me.Controls.Add(Me.grdData)
        Me.MinimizeBox = False
        Me.Name = "frmDz"
        Me.Text = "对账结果"
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKaipiao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkError.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkZhengchang.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdData As TMS.GUI.Control.CGridControl
    Friend WithEvents gv As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col开票金额1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col不含税价1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col含税价1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col开票金额2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col开票金额3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col不含税价2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col不含税价3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col含税价2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col含税价3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CButton1 As TMS.GUI.Control.CButton
    Friend WithEvents chkKaipiao As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckEdit3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CButton2 As TMS.GUI.Control.CButton
    Friend WithEvents CCloseButton1 As TMS.GUI.Control.CCloseButton
    Friend WithEvents chkError As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CButton3 As TMS.GUI.Control.CButton
    Friend WithEvents chkZhengchang As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkAll As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents CButton4 As TMS.GUI.Control.CButton
    Friend WithEvents lblAmount As System.Windows.Forms.Label
End Class
