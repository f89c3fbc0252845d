<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmValueKD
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmValueKD))
        Me.edtValue = New TMS.GUI.Control.CTextEdit
        Me.CCancelButton1 = New TMS.GUI.Control.CCancelButton
        Me.CConfirmButton1 = New TMS.GUI.Control.CConfirmButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.edtDate = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.CButton1 = New TMS.GUI.Control.CButton
        CType(Me.edtValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'edtValue
        '
        Me.edtValue.EnterMoveNextControl = True
        Me.edtValue.Location = New System.Drawing.Point(151, 70)
        Me.edtValue.Name = "edtValue"
        Me.edtValue.Size = New System.Drawing.Size(183, 21)
        Me.edtValue.TabIndex = 0
        '
        'CCancelButton1
        '
        Me.CCancelButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CCancelButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCancelButton1.Image = CType(resources.GetObject("CCancelButton1.Image"), System.Drawing.Image)
        Me.CCancelButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.CCancelButton1.Location = New System.Drawing.Point(321, 174)
        Me.CCancelButton1.Name = "CCancelButton1"
        Me.CCancelButton1.Size = New System.Drawing.Size(80, 30)
        Me.CCancelButton1.TabIndex = 1
        Me.CCancelButton1.Text = "取消(&C)"
        '
        'CConfirmButton1
        '
        Me.CConfirmButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CConfirmButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CConfirmButton1.Image = CType(resources.GetObject("CConfirmButton1.Image"), System.Drawing.Image)
        Me.CConfirmButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.CConfirmButton1.Location = New System.Drawing.Point(235, 174)
        Me.CConfirmButton1.Name = "CConfirmButton1"
        Me.CConfirmButton1.Size = New System.Drawing.Size(80, 30)
        Me.CConfirmButton1.TabIndex = 2
        Me.CConfirmButton1.Text = "确定(&O)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(49, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 14)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "快递单号"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(49, 113)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 14)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "快递日期"
        '
        'edtDate
        '
        Me.edtDate.EditValue = Nothing
        Me.edtDate.EnterMoveNextControl = True
        Me.edtDate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.edtDate.Location = New System.Drawing.Point(151, 110)
        Me.edtDate.Name = "edtDate"
        Me.edtDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edtDate.Size = New System.Drawing.Size(124, 21)
        Me.edtDate.TabIndex = 6
        '
        'CButton1
        '
        Me.CButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton1.Location = New System.Drawing.Point(27, 174)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(115, 30)
        Me.CButton1.TabIndex = 7
        Me.CButton1.Text = "删除快递数据"
        '
        'frmValueKD
        '
        Me.ClientSize = New System.Drawing.Size(426, 216)
        Me.Controls.Add(Me.CButton1)
        Me.Controls.Add(Me.edtDate)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CConfirmButton1)
        Me.Controls.Add(Me.CCancelButton1)
        Me.Controls.Add(Me.edtValue)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmValueKD"
        CType(Me.edtValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents edtValue As TMS.GUI.Control.CTextEdit
    Friend WithEvents CCancelButton1 As TMS.GUI.Control.CCancelButton
    Friend WithEvents CConfirmButton1 As TMS.GUI.Control.CConfirmButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents edtDate As TMS.GUI.Control.CDateEdit
    Friend WithEvents CButton1 As TMS.GUI.Control.CButton
End Class
