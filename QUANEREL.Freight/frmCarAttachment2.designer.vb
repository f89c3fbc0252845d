Imports DevExpress.XtraGrid
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCarAttachment2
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

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCarAttachment2))
        Me.gcAttachment = New DevExpress.XtraGrid.GridControl()
        Me.gvAttachment = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnDelete = New TMS.GUI.Control.CDeleteButton()
        CType(Me.gcAttachment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAttachment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gcAttachment
        '
        Me.gcAttachment.Location = New System.Drawing.Point(0, 48)
        Me.gcAttachment.MainView = Me.gvAttachment
        Me.gcAttachment.Name = "gcAttachment"
        Me.gcAttachment.Size = New System.Drawing.Size(432, 203)
        Me.gcAttachment.TabIndex = 12
        Me.gcAttachment.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvAttachment})
        '
        'gvAttachment
        '
        Me.gvAttachment.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn3})
        Me.gvAttachment.GridControl = Me.gcAttachment
        Me.gvAttachment.Name = "gvAttachment"
        Me.gvAttachment.OptionsBehavior.Editable = False
        Me.gvAttachment.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "附件名"
        Me.GridColumn1.FieldName = "NAME"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 163
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "文件类型"
        Me.GridColumn3.FieldName = "POSTFIX"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        Me.GridColumn3.Width = 72
        '
        'btnDelete
        '
        Me.btnDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnDelete.Location = New System.Drawing.Point(12, 10)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(80, 30)
        Me.btnDelete.TabIndex = 16
        Me.btnDelete.Text = "删除(&D)"
        '
        'frmCarAttachment2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(432, 252)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.gcAttachment)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.LookAndFeel.SkinName = "Lilian"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCarAttachment2"
        Me.Text = "车辆附件"
        CType(Me.gcAttachment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAttachment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gcAttachment As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvAttachment As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnDelete As TMS.GUI.Control.CDeleteButton
End Class
