<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectCustomer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectCustomer))
        Me.gcData = New TMS.GUI.Control.CGridControl(Me.components)
        Me.gvData = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.edtDriverCode = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
        Me.edtTruckNo = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.btnRefresh = New TMS.GUI.Control.CRefreshButton
        Me.CButton1 = New TMS.GUI.Control.CButton
        CType(Me.gcData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDriverCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTruckNo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcData
        '
        Me.gcData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gcData.BizType = ""
        Me.gcData.CanExport = True
        Me.gcData.CanF1Copy = False
        Me.gcData.CanPrint = False
        Me.gcData.Location = New System.Drawing.Point(0, 48)
        Me.gcData.MainView = Me.gvData
        Me.gcData.Name = "gcData"
        Me.gcData.QuickUpdateView = False
        Me.gcData.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.edtDriverCode, Me.edtTruckNo})
        Me.gcData.ShowRowNumber = False
        Me.gcData.Size = New System.Drawing.Size(386, 346)
        Me.gcData.TabIndex = 0
        Me.gcData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvData})
        '
        'gvData
        '
        Me.gvData.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1})
        Me.gvData.GridControl = Me.gcData
        Me.gvData.Name = "gvData"
        Me.gvData.OptionsBehavior.Editable = False
        Me.gvData.OptionsPrint.AutoWidth = False
        Me.gvData.OptionsView.ShowDetailButtons = False
        Me.gvData.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "客户名称"
        Me.GridColumn1.FieldName = "ACCOUNTS_SNAME"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn1.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn1.OptionsFilter.AllowFilter = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'edtDriverCode
        '
        Me.edtDriverCode.AutoHeight = False
        Me.edtDriverCode.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtDriverCode.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DRIVER_CODE", "司机编号"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DRIVER_NAME", "司机姓名")})
        Me.edtDriverCode.DisplayMember = "DRIVER_CODE"
        Me.edtDriverCode.DropDownRows = 20
        Me.edtDriverCode.ImmediatePopup = True
        Me.edtDriverCode.Name = "edtDriverCode"
        Me.edtDriverCode.NullText = ""
        Me.edtDriverCode.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.edtDriverCode.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.edtDriverCode.ValueMember = "DRIVER_CODE"
        '
        'edtTruckNo
        '
        Me.edtTruckNo.AutoHeight = False
        Me.edtTruckNo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtTruckNo.Name = "edtTruckNo"
        Me.edtTruckNo.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'btnRefresh
        '
        Me.btnRefresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRefresh.Image = CType(resources.GetObject("btnRefresh.Image"), System.Drawing.Image)
        Me.btnRefresh.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnRefresh.Location = New System.Drawing.Point(12, 9)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(80, 30)
        Me.btnRefresh.TabIndex = 14
        Me.btnRefresh.Text = "查询(&R)"
        '
        'CButton1
        '
        Me.CButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton1.Location = New System.Drawing.Point(239, 16)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(135, 23)
        Me.CButton1.TabIndex = 15
        Me.CButton1.Text = "根据模板识别客户"
        '
        'frmSelectCustomer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(386, 394)
        Me.Controls.Add(Me.CButton1)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.gcData)
        Me.LookAndFeel.SkinName = "Lilian"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmSelectCustomer"
        Me.Text = "客户名称"
        CType(Me.gcData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDriverCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTruckNo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gcData As TMS.GUI.Control.CGridControl
    Friend WithEvents gvData As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents edtDriverCode As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents edtTruckNo As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents btnRefresh As TMS.GUI.Control.CRefreshButton
    Friend WithEvents CButton1 As TMS.GUI.Control.CButton
End Class
