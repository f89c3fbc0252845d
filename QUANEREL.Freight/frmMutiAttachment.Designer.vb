<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMutiAttachment
    Inherits TMS.GUI.Control.CBaseForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.grdData = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.edtFile = New TMS.GUI.Control.CTextEdit()
        Me.CButton1 = New TMS.GUI.Control.CButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.edtSearch = New TMS.GUI.Control.CComboBoxEdit()
        Me.CButton2 = New TMS.GUI.Control.CButton()
        Me.CButton3 = New TMS.GUI.Control.CButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkBackup = New TMS.GUI.Control.CCheckEdit()
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtFile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtSearch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkBackup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdData
        '
        Me.grdData.BizType = ""
        Me.grdData.CanExport = True
        Me.grdData.CanF1Copy = False
        Me.grdData.CanPrint = False
        Me.grdData.Location = New System.Drawing.Point(28, 148)
        Me.grdData.MainView = Me.GridView1
        Me.grdData.Name = "grdData"
        Me.grdData.QuickUpdateView = False
        Me.grdData.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.grdData.ShowRowNumber = True
        Me.grdData.Size = New System.Drawing.Size(884, 382)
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
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.GridView1.GridControl = Me.grdData
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.IndicatorWidth = 40
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 28
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "文件名"
        Me.GridColumn1.FieldName = "FILENAME"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 382
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "匹配车架号/运单号"
        Me.GridColumn2.FieldName = "VIN"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 374
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "附件"
        Me.GridColumn3.FieldName = "ATT_NUM"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 84
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = CType(1S, Short)
        Me.RepositoryItemCheckEdit1.ValueUnchecked = CType(0S, Short)
        '
        'edtFile
        '
        Me.edtFile.EnterMoveNextControl = True
        Me.edtFile.Location = New System.Drawing.Point(124, 48)
        Me.edtFile.Name = "edtFile"
        Me.edtFile.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtFile.Properties.Appearance.Options.UseForeColor = True
        Me.edtFile.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtFile.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtFile.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtFile.Properties.ReadOnly = True
        Me.edtFile.Size = New System.Drawing.Size(788, 23)
        Me.edtFile.TabIndex = 1
        '
        'CButton1
        '
        Me.CButton1.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton1.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton1.Appearance.Options.UseBackColor = True
        Me.CButton1.Appearance.Options.UseBorderColor = True
        Me.CButton1.Appearance.Options.UseForeColor = True
        Me.CButton1.ButtonColor = TMS.GUI.Control.buttonColor.default_color
        Me.CButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton1.Location = New System.Drawing.Point(43, 48)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(75, 23)
        Me.CButton1.TabIndex = 2
        Me.CButton1.Text = "选择文件夹"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(52, 91)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 17)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "匹配字段"
        '
        'edtSearch
        '
        Me.edtSearch.EnterMoveNextControl = True
        Me.edtSearch.Location = New System.Drawing.Point(124, 88)
        Me.edtSearch.Name = "edtSearch"
        Me.edtSearch.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtSearch.Properties.Appearance.Options.UseForeColor = True
        Me.edtSearch.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtSearch.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtSearch.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtSearch.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtSearch.Properties.Items.AddRange(New Object() {"车架号", "运单号"})
        Me.edtSearch.Size = New System.Drawing.Size(100, 23)
        Me.edtSearch.TabIndex = 6
        Me.edtSearch.TypeCode = Nothing
        '
        'CButton2
        '
        Me.CButton2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CButton2.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton2.Appearance.Options.UseBackColor = True
        Me.CButton2.Appearance.Options.UseBorderColor = True
        Me.CButton2.Appearance.Options.UseForeColor = True
        Me.CButton2.ButtonColor = TMS.GUI.Control.buttonColor.default_blue
        Me.CButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton2.Location = New System.Drawing.Point(359, 88)
        Me.CButton2.Name = "CButton2"
        Me.CButton2.Size = New System.Drawing.Size(109, 23)
        Me.CButton2.TabIndex = 7
        Me.CButton2.Text = "开始匹配"
        '
        'CButton3
        '
        Me.CButton3.Appearance.BackColor = System.Drawing.Color.Gold
        Me.CButton3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.CButton3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton3.Appearance.Options.UseBackColor = True
        Me.CButton3.Appearance.Options.UseBorderColor = True
        Me.CButton3.Appearance.Options.UseForeColor = True
        Me.CButton3.ButtonColor = TMS.GUI.Control.buttonColor.yellow
        Me.CButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton3.Location = New System.Drawing.Point(488, 88)
        Me.CButton3.Name = "CButton3"
        Me.CButton3.Size = New System.Drawing.Size(109, 23)
        Me.CButton3.TabIndex = 8
        Me.CButton3.Text = "上传文件"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(126, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(172, 17)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "注意：包含子文件夹(备份除外)"
        '
        'chkBackup
        '
        Me.chkBackup.EditValue = True
        Me.chkBackup.EnterMoveNextControl = True
        Me.chkBackup.Location = New System.Drawing.Point(619, 90)
        Me.chkBackup.Name = "chkBackup"
        Me.chkBackup.Properties.Caption = "上传后文件移动到备份目录"
        Me.chkBackup.Size = New System.Drawing.Size(180, 19)
        Me.chkBackup.TabIndex = 10
        '
        'frmMutiAttachment
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.ClientSize = New System.Drawing.Size(938, 560)
        Me.Controls.Add(Me.chkBackup)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CButton3)
        Me.Controls.Add(Me.CButton2)
        Me.Controls.Add(Me.edtSearch)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CButton1)
        Me.Controls.Add(Me.edtFile)
        Me.Controls.Add(Me.grdData)
        Me.Name = "frmMutiAttachment"
        Me.Text = "批量自动上传附件"
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtFile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtSearch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBackup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdData As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents edtFile As TMS.GUI.Control.CTextEdit
    Friend WithEvents CButton1 As TMS.GUI.Control.CButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents edtSearch As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents CButton2 As TMS.GUI.Control.CButton
    Friend WithEvents CButton3 As TMS.GUI.Control.CButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkBackup As TMS.GUI.Control.CCheckEdit
End Class
