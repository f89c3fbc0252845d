<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSortCity2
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

    '注意: 以下过程是 Windows 窗体设计器所必需的。
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSortCity2))
        Me.CSaveButton1 = New TMS.GUI.Control.CSaveButton
        Me.CCloseButton1 = New TMS.GUI.Control.CCloseButton
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.CRefreshButton2 = New TMS.GUI.Control.CRefreshButton
        Me.CDeleteButton2 = New TMS.GUI.Control.CDeleteButton
        Me.grd2 = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.CAddButton2 = New TMS.GUI.Control.CAddButton
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.CRefreshButton1 = New TMS.GUI.Control.CRefreshButton
        Me.CDeleteButton1 = New TMS.GUI.Control.CDeleteButton
        Me.grdData = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.CAddButton1 = New TMS.GUI.Control.CAddButton
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.CRefreshButton3 = New TMS.GUI.Control.CRefreshButton
        Me.CDeleteButton3 = New TMS.GUI.Control.CDeleteButton
        Me.grd3 = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemComboBox3 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Me.CAddButton3 = New TMS.GUI.Control.CAddButton
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.grd2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.grd3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CSaveButton1
        '
        Me.CSaveButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CSaveButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSaveButton1.Image = CType(resources.GetObject("CSaveButton1.Image"), System.Drawing.Image)
        Me.CSaveButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.CSaveButton1.Location = New System.Drawing.Point(558, 590)
        Me.CSaveButton1.Name = "CSaveButton1"
        Me.CSaveButton1.Size = New System.Drawing.Size(80, 30)
        Me.CSaveButton1.TabIndex = 1
        Me.CSaveButton1.Text = "保存(&S)"
        '
        'CCloseButton1
        '
        Me.CCloseButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CCloseButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCloseButton1.Image = CType(resources.GetObject("CCloseButton1.Image"), System.Drawing.Image)
        Me.CCloseButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.CCloseButton1.Location = New System.Drawing.Point(644, 590)
        Me.CCloseButton1.Name = "CCloseButton1"
        Me.CCloseButton1.Size = New System.Drawing.Size(80, 30)
        Me.CCloseButton1.TabIndex = 2
        Me.CCloseButton1.Text = "关闭(&C)"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[False]
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 12)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(712, 572)
        Me.XtraTabControl1.TabIndex = 6
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.CRefreshButton2)
        Me.XtraTabPage1.Controls.Add(Me.CDeleteButton2)
        Me.XtraTabPage1.Controls.Add(Me.grd2)
        Me.XtraTabPage1.Controls.Add(Me.CAddButton2)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(704, 543)
        Me.XtraTabPage1.Text = "品牌"
        '
        'CRefreshButton2
        '
        Me.CRefreshButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CRefreshButton2.Image = CType(resources.GetObject("CRefreshButton2.Image"), System.Drawing.Image)
        Me.CRefreshButton2.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.CRefreshButton2.Location = New System.Drawing.Point(14, 9)
        Me.CRefreshButton2.Name = "CRefreshButton2"
        Me.CRefreshButton2.Size = New System.Drawing.Size(80, 30)
        Me.CRefreshButton2.TabIndex = 11
        Me.CRefreshButton2.Text = "刷新(&R)"
        '
        'CDeleteButton2
        '
        Me.CDeleteButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CDeleteButton2.Image = CType(resources.GetObject("CDeleteButton2.Image"), System.Drawing.Image)
        Me.CDeleteButton2.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.CDeleteButton2.Location = New System.Drawing.Point(186, 9)
        Me.CDeleteButton2.Name = "CDeleteButton2"
        Me.CDeleteButton2.Size = New System.Drawing.Size(80, 30)
        Me.CDeleteButton2.TabIndex = 13
        Me.CDeleteButton2.Text = "删除(&D)"
        '
        'grd2
        '
        Me.grd2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grd2.CanExport = True
        Me.grd2.CanF1Copy = False
        Me.grd2.CanPrint = False
        Me.grd2.Location = New System.Drawing.Point(5, 45)
        Me.grd2.MainView = Me.GridView2
        Me.grd2.Name = "grd2"
        Me.grd2.QuickUpdateView = False
        Me.grd2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox2})
        Me.grd2.Size = New System.Drawing.Size(695, 489)
        Me.grd2.TabIndex = 10
        Me.grd2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn6})
        Me.GridView2.GridControl = Me.grd2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsPrint.AutoWidth = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "品牌"
        Me.GridColumn4.FieldName = "BRAND"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "排序编号（从小到大）"
        Me.GridColumn6.FieldName = "ORDER_NO"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        '
        'RepositoryItemComboBox2
        '
        Me.RepositoryItemComboBox2.AutoHeight = False
        Me.RepositoryItemComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox2.Items.AddRange(New Object() {"江苏省", "浙江省"})
        Me.RepositoryItemComboBox2.Name = "RepositoryItemComboBox2"
        '
        'CAddButton2
        '
        Me.CAddButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAddButton2.Image = CType(resources.GetObject("CAddButton2.Image"), System.Drawing.Image)
        Me.CAddButton2.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.CAddButton2.Location = New System.Drawing.Point(100, 9)
        Me.CAddButton2.Name = "CAddButton2"
        Me.CAddButton2.Size = New System.Drawing.Size(80, 30)
        Me.CAddButton2.TabIndex = 12
        Me.CAddButton2.Text = "新增(&A)"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.CRefreshButton1)
        Me.XtraTabPage2.Controls.Add(Me.CDeleteButton1)
        Me.XtraTabPage2.Controls.Add(Me.grdData)
        Me.XtraTabPage2.Controls.Add(Me.CAddButton1)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(704, 543)
        Me.XtraTabPage2.Text = "城市"
        '
        'CRefreshButton1
        '
        Me.CRefreshButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CRefreshButton1.Image = CType(resources.GetObject("CRefreshButton1.Image"), System.Drawing.Image)
        Me.CRefreshButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.CRefreshButton1.Location = New System.Drawing.Point(14, 9)
        Me.CRefreshButton1.Name = "CRefreshButton1"
        Me.CRefreshButton1.Size = New System.Drawing.Size(80, 30)
        Me.CRefreshButton1.TabIndex = 7
        Me.CRefreshButton1.Text = "刷新(&R)"
        '
        'CDeleteButton1
        '
        Me.CDeleteButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CDeleteButton1.Image = CType(resources.GetObject("CDeleteButton1.Image"), System.Drawing.Image)
        Me.CDeleteButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.CDeleteButton1.Location = New System.Drawing.Point(186, 9)
        Me.CDeleteButton1.Name = "CDeleteButton1"
        Me.CDeleteButton1.Size = New System.Drawing.Size(80, 30)
        Me.CDeleteButton1.TabIndex = 9
        Me.CDeleteButton1.Text = "删除(&D)"
        '
        'grdData
        '
        Me.grdData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdData.CanExport = True
        Me.grdData.CanF1Copy = False
        Me.grdData.CanPrint = False
        Me.grdData.Location = New System.Drawing.Point(5, 45)
        Me.grdData.MainView = Me.GridView1
        Me.grdData.Name = "grdData"
        Me.grdData.QuickUpdateView = False
        Me.grdData.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox1})
        Me.grdData.Size = New System.Drawing.Size(695, 489)
        Me.grdData.TabIndex = 6
        Me.grdData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.GridView1.GridControl = Me.grdData
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "省份"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemComboBox1
        Me.GridColumn1.FieldName = "SHEN"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Items.AddRange(New Object() {"江苏省", "浙江省"})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "城市"
        Me.GridColumn2.FieldName = "CITY"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "排序编号（从小到大）"
        Me.GridColumn3.FieldName = "ORDER_NO"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'CAddButton1
        '
        Me.CAddButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAddButton1.Image = CType(resources.GetObject("CAddButton1.Image"), System.Drawing.Image)
        Me.CAddButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.CAddButton1.Location = New System.Drawing.Point(100, 9)
        Me.CAddButton1.Name = "CAddButton1"
        Me.CAddButton1.Size = New System.Drawing.Size(80, 30)
        Me.CAddButton1.TabIndex = 8
        Me.CAddButton1.Text = "新增(&A)"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.CRefreshButton3)
        Me.XtraTabPage3.Controls.Add(Me.CDeleteButton3)
        Me.XtraTabPage3.Controls.Add(Me.grd3)
        Me.XtraTabPage3.Controls.Add(Me.CAddButton3)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(704, 543)
        Me.XtraTabPage3.Text = "目的地"
        '
        'CRefreshButton3
        '
        Me.CRefreshButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CRefreshButton3.Image = CType(resources.GetObject("CRefreshButton3.Image"), System.Drawing.Image)
        Me.CRefreshButton3.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.CRefreshButton3.Location = New System.Drawing.Point(14, 9)
        Me.CRefreshButton3.Name = "CRefreshButton3"
        Me.CRefreshButton3.Size = New System.Drawing.Size(80, 30)
        Me.CRefreshButton3.TabIndex = 11
        Me.CRefreshButton3.Text = "刷新(&R)"
        '
        'CDeleteButton3
        '
        Me.CDeleteButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CDeleteButton3.Image = CType(resources.GetObject("CDeleteButton3.Image"), System.Drawing.Image)
        Me.CDeleteButton3.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.CDeleteButton3.Location = New System.Drawing.Point(186, 9)
        Me.CDeleteButton3.Name = "CDeleteButton3"
        Me.CDeleteButton3.Size = New System.Drawing.Size(80, 30)
        Me.CDeleteButton3.TabIndex = 13
        Me.CDeleteButton3.Text = "删除(&D)"
        '
        'grd3
        '
        Me.grd3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grd3.CanExport = True
        Me.grd3.CanF1Copy = False
        Me.grd3.CanPrint = False
        Me.grd3.Location = New System.Drawing.Point(5, 45)
        Me.grd3.MainView = Me.GridView3
        Me.grd3.Name = "grd3"
        Me.grd3.QuickUpdateView = False
        Me.grd3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox3})
        Me.grd3.Size = New System.Drawing.Size(695, 489)
        Me.grd3.TabIndex = 10
        Me.grd3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn5, Me.GridColumn8})
        Me.GridView3.GridControl = Me.grd3
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsPrint.AutoWidth = False
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "目的地"
        Me.GridColumn5.FieldName = "DEL"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "排序编号（从小到大）"
        Me.GridColumn8.FieldName = "ORDER_NO"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 1
        '
        'RepositoryItemComboBox3
        '
        Me.RepositoryItemComboBox3.AutoHeight = False
        Me.RepositoryItemComboBox3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox3.Items.AddRange(New Object() {"江苏省", "浙江省"})
        Me.RepositoryItemComboBox3.Name = "RepositoryItemComboBox3"
        '
        'CAddButton3
        '
        Me.CAddButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CAddButton3.Image = CType(resources.GetObject("CAddButton3.Image"), System.Drawing.Image)
        Me.CAddButton3.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.CAddButton3.Location = New System.Drawing.Point(100, 9)
        Me.CAddButton3.Name = "CAddButton3"
        Me.CAddButton3.Size = New System.Drawing.Size(80, 30)
        Me.CAddButton3.TabIndex = 12
        Me.CAddButton3.Text = "新增(&A)"
        '
        'frmSortCity2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(736, 632)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.CCloseButton1)
        Me.Controls.Add(Me.CSaveButton1)
        Me.Name = "frmSortCity2"
        Me.Text = "设置排序-短驳"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.grd2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.grd3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CSaveButton1 As TMS.GUI.Control.CSaveButton
    Friend WithEvents CCloseButton1 As TMS.GUI.Control.CCloseButton
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents CRefreshButton1 As TMS.GUI.Control.CRefreshButton
    Friend WithEvents CDeleteButton1 As TMS.GUI.Control.CDeleteButton
    Friend WithEvents grdData As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CAddButton1 As TMS.GUI.Control.CAddButton
    Friend WithEvents CRefreshButton2 As TMS.GUI.Control.CRefreshButton
    Friend WithEvents CDeleteButton2 As TMS.GUI.Control.CDeleteButton
    Friend WithEvents grd2 As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CAddButton2 As TMS.GUI.Control.CAddButton
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents CRefreshButton3 As TMS.GUI.Control.CRefreshButton
    Friend WithEvents CDeleteButton3 As TMS.GUI.Control.CDeleteButton
    Friend WithEvents grd3 As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox3 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents CAddButton3 As TMS.GUI.Control.CAddButton
End Class
