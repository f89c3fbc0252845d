<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFayunStatus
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFayunStatus))
        Me.CConfirmButton1 = New TMS.GUI.Control.CConfirmButton
        Me.edtStatus = New TMS.GUI.Control.CComboBoxEdit
        CType(Me.edtStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CConfirmButton1
        '
        Me.CConfirmButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CConfirmButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CConfirmButton1.Image = CType(resources.GetObject("CConfirmButton1.Image"), System.Drawing.Image)
        Me.CConfirmButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.CConfirmButton1.Location = New System.Drawing.Point(197, 97)
        Me.CConfirmButton1.Name = "CConfirmButton1"
        Me.CConfirmButton1.Size = New System.Drawing.Size(80, 30)
        Me.CConfirmButton1.TabIndex = 0
        Me.CConfirmButton1.Text = "确定(&O)"
        '
        'edtStatus
        '
        Me.edtStatus.EditValue = "可发运"
        Me.edtStatus.EnterMoveNextControl = True
        Me.edtStatus.Location = New System.Drawing.Point(68, 47)
        Me.edtStatus.Name = "edtStatus"
        Me.edtStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtStatus.Properties.Items.AddRange(New Object() {"可发运", "不可发运", "紧急"})
        Me.edtStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.edtStatus.Size = New System.Drawing.Size(125, 21)
        Me.edtStatus.TabIndex = 1
        Me.edtStatus.TypeCode = Nothing
        '
        'frmFayunStatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(289, 136)
        Me.Controls.Add(Me.edtStatus)
        Me.Controls.Add(Me.CConfirmButton1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFayunStatus"
        Me.Text = "设置发运状态"
        CType(Me.edtStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CConfirmButton1 As TMS.GUI.Control.CConfirmButton
    Friend WithEvents edtStatus As TMS.GUI.Control.CComboBoxEdit
End Class
