<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMeters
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
    '不要使用代码编译器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMeters))
        Me.edtPol = New TMS.GUI.Control.CTextEdit()
        Me.edtDel = New TMS.GUI.Control.CTextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CCloseButton1 = New TMS.GUI.Control.CCloseButton()
        Me.edtMeters = New TMS.GUI.Control.CTextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CSaveButton1 = New TMS.GUI.Control.CSaveButton()
        Me.edtUpdateBy = New TMS.GUI.Control.CTextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.edtUpdateDate = New TMS.GUI.Control.CTextEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.edtPol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtMeters.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtUpdateBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtUpdateDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'edtPol
        '
        Me.edtPol.EnterMoveNextControl = True
        Me.edtPol.Location = New System.Drawing.Point(100, 32)
        Me.edtPol.Name = "edtPol"
        Me.edtPol.Properties.ReadOnly = True
        Me.edtPol.Size = New System.Drawing.Size(316, 21)
        Me.edtPol.TabIndex = 0
        Me.edtPol.Tag = "S_METERS.POL"
        '
        'edtDel
        '
        Me.edtDel.EnterMoveNextControl = True
        Me.edtDel.Location = New System.Drawing.Point(100, 77)
        Me.edtDel.Name = "edtDel"
        Me.edtDel.Properties.ReadOnly = True
        Me.edtDel.Size = New System.Drawing.Size(316, 21)
        Me.edtDel.TabIndex = 1
        Me.edtDel.Tag = "S_METERS.DEL"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(32, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 14)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "起点"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(32, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 14)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "终点"
        '
        'CCloseButton1
        '
        Me.CCloseButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CCloseButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCloseButton1.Image = CType(resources.GetObject("CCloseButton1.Image"), System.Drawing.Image)
        Me.CCloseButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.CCloseButton1.Location = New System.Drawing.Point(363, 283)
        Me.CCloseButton1.Name = "CCloseButton1"
        Me.CCloseButton1.Size = New System.Drawing.Size(80, 30)
        Me.CCloseButton1.TabIndex = 5
        Me.CCloseButton1.Text = "关闭(&C)"
        '
        'edtMeters
        '
        Me.edtMeters.EnterMoveNextControl = True
        Me.edtMeters.Location = New System.Drawing.Point(100, 124)
        Me.edtMeters.Name = "edtMeters"
        Me.edtMeters.Size = New System.Drawing.Size(95, 21)
        Me.edtMeters.TabIndex = 1
        Me.edtMeters.Tag = "S_METERS.METERS"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(32, 127)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 14)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "里程"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(201, 127)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 14)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "公里"
        '
        'CSaveButton1
        '
        Me.CSaveButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CSaveButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSaveButton1.Image = CType(resources.GetObject("CSaveButton1.Image"), System.Drawing.Image)
        Me.CSaveButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.CSaveButton1.Location = New System.Drawing.Point(264, 283)
        Me.CSaveButton1.Name = "CSaveButton1"
        Me.CSaveButton1.Size = New System.Drawing.Size(80, 30)
        Me.CSaveButton1.TabIndex = 7
        Me.CSaveButton1.Text = "保存(&S)"
        '
        'edtUpdateBy
        '
        Me.edtUpdateBy.EnterMoveNextControl = True
        Me.edtUpdateBy.Location = New System.Drawing.Point(100, 175)
        Me.edtUpdateBy.Name = "edtUpdateBy"
        Me.edtUpdateBy.Properties.ReadOnly = True
        Me.edtUpdateBy.Size = New System.Drawing.Size(132, 21)
        Me.edtUpdateBy.TabIndex = 1
        Me.edtUpdateBy.Tag = "S_METERS.UPDATE_BY"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(32, 178)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 14)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "更新人"
        '
        'edtUpdateDate
        '
        Me.edtUpdateDate.EnterMoveNextControl = True
        Me.edtUpdateDate.Location = New System.Drawing.Point(100, 221)
        Me.edtUpdateDate.Name = "edtUpdateDate"
        Me.edtUpdateDate.Properties.ReadOnly = True
        Me.edtUpdateDate.Size = New System.Drawing.Size(132, 21)
        Me.edtUpdateDate.TabIndex = 1
        Me.edtUpdateDate.Tag = "S_METERS.UPDATE_DATE"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label6.Location = New System.Drawing.Point(32, 224)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 14)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "更新时间"
        '
        'frmMeters
        '
        Me.ClientSize = New System.Drawing.Size(468, 339)
        Me.Controls.Add(Me.CSaveButton1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CCloseButton1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.edtMeters)
        Me.Controls.Add(Me.edtUpdateDate)
        Me.Controls.Add(Me.edtUpdateBy)
        Me.Controls.Add(Me.edtDel)
        Me.Controls.Add(Me.edtPol)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMeters"
        Me.Text = "里程维护"
        CType(Me.edtPol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtMeters.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtUpdateBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtUpdateDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents edtPol As TMS.GUI.Control.CTextEdit
    Friend WithEvents edtDel As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CCloseButton1 As TMS.GUI.Control.CCloseButton
    Friend WithEvents edtMeters As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CSaveButton1 As TMS.GUI.Control.CSaveButton
    Friend WithEvents edtUpdateBy As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents edtUpdateDate As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
