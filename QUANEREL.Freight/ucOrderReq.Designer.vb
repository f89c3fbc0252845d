<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucOrderReq
    Inherits TMS.GUI.Control.CUserControl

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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucOrderReq))
        Me.grdList = New TMS.GUI.Control.CGridControl(Me.components)
        Me.gvList = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.btnImport = New TMS.GUI.Control.CButton()
        Me.btnRefresh = New TMS.GUI.Control.CRefreshButton()
        Me.btnDeleteHead = New TMS.GUI.Control.CDeleteButton()
        Me.txtCreateDate = New DevExpress.XtraEditors.DateEdit()
        Me.chkTo = New DevExpress.XtraEditors.CheckEdit()
        Me.edtDateTo = New DevExpress.XtraEditors.DateEdit()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnSendAll = New TMS.GUI.Control.CButton()
        Me.btnAdd = New TMS.GUI.Control.CAddButton()
        Me.pnl.SuspendLayout()
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCreateDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCreateDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDateTo.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDateTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnl
        '
        Me.pnl.Controls.Add(Me.btnAdd)
        Me.pnl.Controls.Add(Me.btnSendAll)
        Me.pnl.Controls.Add(Me.Label1)
        Me.pnl.Controls.Add(Me.btnEdit)
        Me.pnl.Controls.Add(Me.chkTo)
        Me.pnl.Controls.Add(Me.edtDateTo)
        Me.pnl.Controls.Add(Me.txtCreateDate)
        Me.pnl.Controls.Add(Me.btnDeleteHead)
        Me.pnl.Controls.Add(Me.btnRefresh)
        Me.pnl.Controls.Add(Me.btnImport)
        Me.pnl.Controls.Add(Me.grdList)
        Me.pnl.Size = New System.Drawing.Size(925, 502)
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
        Me.grdList.Location = New System.Drawing.Point(27, 69)
        Me.grdList.MainView = Me.gvList
        Me.grdList.Name = "grdList"
        Me.grdList.QuickUpdateView = False
        Me.grdList.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemComboBox1})
        Me.grdList.ShowRowNumber = True
        Me.grdList.Size = New System.Drawing.Size(883, 411)
        Me.grdList.TabIndex = 0
        Me.grdList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvList})
        '
        'gvList
        '
        Me.gvList.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn5, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8})
        Me.gvList.GridControl = Me.grdList
        Me.gvList.IndicatorWidth = 40
        Me.gvList.Name = "gvList"
        Me.gvList.OptionsBehavior.Editable = False
        Me.gvList.OptionsPrint.AutoWidth = False
        Me.gvList.OptionsSelection.MultiSelect = True
        Me.gvList.OptionsView.ColumnAutoWidth = False
        Me.gvList.OptionsView.ShowGroupPanel = False
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn5.Caption = "运输日期"
        Me.GridColumn5.FieldName = "TRANS_DATE"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 3
        Me.GridColumn5.Width = 105
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "车架号"
        Me.GridColumn1.FieldName = "VIN"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        Me.GridColumn1.Width = 173
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "特殊要求"
        Me.GridColumn2.FieldName = "REQ"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        Me.GridColumn2.Width = 157
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn3.Caption = "装车地"
        Me.GridColumn3.FieldName = "POL"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 4
        Me.GridColumn3.Width = 89
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn4.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn4.Caption = "承运司机"
        Me.GridColumn4.FieldName = "DRIVER"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 5
        Me.GridColumn4.Width = 87
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "拖车车牌号"
        Me.GridColumn6.FieldName = "TRUCK_NO"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 6
        Me.GridColumn6.Width = 86
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "导入日期"
        Me.GridColumn7.FieldName = "CREATE_DATE"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 7
        Me.GridColumn7.Width = 94
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "已上传"
        Me.GridColumn8.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn8.FieldName = "B_WX"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 0
        Me.GridColumn8.Width = 62
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckEdit1.ValueChecked = CType(1, Decimal)
        Me.RepositoryItemCheckEdit1.ValueUnchecked = CType(0, Decimal)
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Items.AddRange(New Object() {"可发运", "不可发运", "紧急", "超期"})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'btnImport
        '
        Me.btnImport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnImport.Location = New System.Drawing.Point(439, 18)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(75, 30)
        Me.btnImport.TabIndex = 7
        Me.btnImport.Text = "导入(&I)"
        '
        'btnRefresh
        '
        Me.btnRefresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRefresh.Image = CType(resources.GetObject("btnRefresh.Image"), System.Drawing.Image)
        Me.btnRefresh.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnRefresh.Location = New System.Drawing.Point(353, 18)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(80, 30)
        Me.btnRefresh.TabIndex = 9
        Me.btnRefresh.Text = "查询(&R)"
        '
        'btnDeleteHead
        '
        Me.btnDeleteHead.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDeleteHead.Image = CType(resources.GetObject("btnDeleteHead.Image"), System.Drawing.Image)
        Me.btnDeleteHead.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnDeleteHead.Location = New System.Drawing.Point(830, 18)
        Me.btnDeleteHead.Name = "btnDeleteHead"
        Me.btnDeleteHead.Size = New System.Drawing.Size(80, 30)
        Me.btnDeleteHead.TabIndex = 12
        Me.btnDeleteHead.Text = "删除(&D)"
        '
        'txtCreateDate
        '
        Me.txtCreateDate.EditValue = Nothing
        Me.txtCreateDate.Location = New System.Drawing.Point(98, 23)
        Me.txtCreateDate.Name = "txtCreateDate"
        Me.txtCreateDate.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtCreateDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtCreateDate.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.txtCreateDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.txtCreateDate.Properties.EditFormat.FormatString = "yyyy-MM"
        Me.txtCreateDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.txtCreateDate.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.txtCreateDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtCreateDate.Size = New System.Drawing.Size(100, 21)
        Me.txtCreateDate.TabIndex = 29
        '
        'chkTo
        '
        Me.chkTo.Location = New System.Drawing.Point(204, 24)
        Me.chkTo.Name = "chkTo"
        Me.chkTo.Properties.Caption = "到"
        Me.chkTo.Size = New System.Drawing.Size(37, 19)
        Me.chkTo.TabIndex = 31
        '
        'edtDateTo
        '
        Me.edtDateTo.EditValue = Nothing
        Me.edtDateTo.Enabled = False
        Me.edtDateTo.Location = New System.Drawing.Point(247, 23)
        Me.edtDateTo.Name = "edtDateTo"
        Me.edtDateTo.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.edtDateTo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtDateTo.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.edtDateTo.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtDateTo.Properties.EditFormat.FormatString = "yyyy-MM"
        Me.edtDateTo.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtDateTo.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.edtDateTo.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtDateTo.Size = New System.Drawing.Size(100, 21)
        Me.edtDateTo.TabIndex = 29
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(664, 18)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(75, 30)
        Me.btnEdit.TabIndex = 32
        Me.btnEdit.Text = "编辑"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(24, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 14)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "运输日期"
        '
        'btnSendAll
        '
        Me.btnSendAll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnSendAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSendAll.Image = CType(resources.GetObject("btnSendAll.Image"), System.Drawing.Image)
        Me.btnSendAll.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnSendAll.Location = New System.Drawing.Point(520, 18)
        Me.btnSendAll.Name = "btnSendAll"
        Me.btnSendAll.Size = New System.Drawing.Size(138, 30)
        Me.btnSendAll.TabIndex = 142
        Me.btnSendAll.Text = "一键上传"
        '
        'btnAdd
        '
        Me.btnAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAdd.Enabled = False
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnAdd.Location = New System.Drawing.Point(745, 18)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(80, 30)
        Me.btnAdd.TabIndex = 143
        Me.btnAdd.Text = "新增(&A)"
        '
        'ucOrderReq
        '
        Me.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.LookAndFeel.SkinName = "London Liquid Sky"
        Me.Name = "ucOrderReq"
        Me.Size = New System.Drawing.Size(925, 502)
        Me.pnl.ResumeLayout(False)
        Me.pnl.PerformLayout()
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCreateDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCreateDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDateTo.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDateTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grdList As TMS.GUI.Control.CGridControl
    Friend WithEvents gvList As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnImport As TMS.GUI.Control.CButton
    Friend WithEvents btnRefresh As TMS.GUI.Control.CRefreshButton
    Friend WithEvents btnDeleteHead As TMS.GUI.Control.CDeleteButton
    Friend WithEvents txtCreateDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents chkTo As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents edtDateTo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSendAll As TMS.GUI.Control.CButton
    Friend WithEvents btnAdd As TMS.GUI.Control.CAddButton
End Class
