<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCarAttachment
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCarAttachment))
        Me.btnOpen = New TMS.GUI.Control.CButton
        Me.btnDelete = New TMS.GUI.Control.CDeleteButton
        Me.lblJobNo = New DevExpress.XtraEditors.LabelControl
        Me.edtVIN = New TMS.GUI.Control.CTextEdit
        Me.gcAttachment = New DevExpress.XtraGrid.GridControl
        Me.gvAttachment = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.edtVIN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcAttachment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvAttachment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOpen
        '
        Me.btnOpen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOpen.Location = New System.Drawing.Point(12, 39)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(80, 30)
        Me.btnOpen.TabIndex = 16
        Me.btnOpen.Text = "查看"
        '
        'btnDelete
        '
        Me.btnDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnDelete.Location = New System.Drawing.Point(98, 39)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(80, 30)
        Me.btnDelete.TabIndex = 15
        Me.btnDelete.Text = "删除(&D)"
        '
        'lblJobNo
        '
        Me.lblJobNo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblJobNo.Location = New System.Drawing.Point(12, 12)
        Me.lblJobNo.Name = "lblJobNo"
        Me.lblJobNo.Size = New System.Drawing.Size(58, 21)
        Me.lblJobNo.TabIndex = 14
        Me.lblJobNo.Text = "车架号"
        '
        'edtVIN
        '
        Me.edtVIN.EnterMoveNextControl = True
        Me.edtVIN.Location = New System.Drawing.Point(76, 12)
        Me.edtVIN.Name = "edtVIN"
        Me.edtVIN.Properties.AppearanceReadOnly.Options.UseTextOptions = True
        Me.edtVIN.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.edtVIN.Properties.ReadOnly = True
        Me.edtVIN.Size = New System.Drawing.Size(264, 21)
        Me.edtVIN.TabIndex = 13
        '
        'gcAttachment
        '
        Me.gcAttachment.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcAttachment.Location = New System.Drawing.Point(12, 75)
        Me.gcAttachment.MainView = Me.gvAttachment
        Me.gcAttachment.Name = "gcAttachment"
        Me.gcAttachment.Size = New System.Drawing.Size(328, 213)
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
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'frmCarAttachment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(352, 301)
        Me.Controls.Add(Me.btnOpen)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.lblJobNo)
        Me.Controls.Add(Me.edtVIN)
        Me.Controls.Add(Me.gcAttachment)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.LookAndFeel.SkinName = "Lilian"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCarAttachment"
        Me.Text = "车辆附件"
        CType(Me.edtVIN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcAttachment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvAttachment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOpen As TMS.GUI.Control.CButton
    Friend WithEvents btnDelete As TMS.GUI.Control.CDeleteButton
    Friend WithEvents lblJobNo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents edtVIN As TMS.GUI.Control.CTextEdit
    Friend WithEvents gcAttachment As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvAttachment As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
