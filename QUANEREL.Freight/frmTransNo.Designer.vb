<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTransNo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTransNo))
        Me.edtNo = New TMS.GUI.Control.CTextEdit()
        Me.btnConfirm = New TMS.GUI.Control.CConfirmButton()
        CType(Me.edtNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'edtNo
        '
        Me.edtNo.EnterMoveNextControl = True
        Me.edtNo.Location = New System.Drawing.Point(12, 18)
        Me.edtNo.Name = "edtNo"
        Me.edtNo.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.edtNo.Size = New System.Drawing.Size(165, 21)
        Me.edtNo.TabIndex = 0
        '
        'btnConfirm
        '
        Me.btnConfirm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnConfirm.Image = CType(resources.GetObject("btnConfirm.Image"), System.Drawing.Image)
        Me.btnConfirm.ImageLocation = CType(1, DevExpress.XtraEditors.ImageLocation)
        Me.btnConfirm.Location = New System.Drawing.Point(97, 55)
        Me.btnConfirm.Name = "btnConfirm"
        Me.btnConfirm.Size = New System.Drawing.Size(80, 30)
        Me.btnConfirm.TabIndex = 3
        Me.btnConfirm.Text = "确定(&O)"
        '
        'frmTransNo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(193, 97)
        Me.Controls.Add(Me.btnConfirm)
        Me.Controls.Add(Me.edtNo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.LookAndFeel.SkinName = "Lilian"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTransNo"
        Me.Opacity = 1.0R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "输入派车单号"
        CType(Me.edtNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents edtNo As TMS.GUI.Control.CTextEdit
    Friend WithEvents btnConfirm As TMS.GUI.Control.CConfirmButton
End Class
