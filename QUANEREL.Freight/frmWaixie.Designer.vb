<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWaixie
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWaixie))
        Me.edtWaixieName = New TMS.GUI.Control.CTextEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.CSaveButton1 = New TMS.GUI.Control.CSaveButton
        Me.CCloseButton1 = New TMS.GUI.Control.CCloseButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.edtMan = New TMS.GUI.Control.CTextEdit
        Me.Label3 = New System.Windows.Forms.Label
        Me.edtMobile = New TMS.GUI.Control.CTextEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.edtID = New TMS.GUI.Control.CTextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.edtPwd = New TMS.GUI.Control.CTextEdit
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label6 = New System.Windows.Forms.Label
        Me.chkDisable = New TMS.GUI.Control.CCheckEdit
        CType(Me.edtWaixieName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtMan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtMobile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtPwd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDisable.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'edtWaixieName
        '
        Me.edtWaixieName.EnterMoveNextControl = True
        Me.edtWaixieName.Location = New System.Drawing.Point(163, 35)
        Me.edtWaixieName.Name = "edtWaixieName"
        Me.edtWaixieName.Size = New System.Drawing.Size(100, 21)
        Me.edtWaixieName.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(48, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 14)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "外协名称*"
        '
        'CSaveButton1
        '
        Me.CSaveButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CSaveButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSaveButton1.Image = CType(resources.GetObject("CSaveButton1.Image"), System.Drawing.Image)
        Me.CSaveButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.CSaveButton1.Location = New System.Drawing.Point(220, 240)
        Me.CSaveButton1.Name = "CSaveButton1"
        Me.CSaveButton1.Size = New System.Drawing.Size(80, 30)
        Me.CSaveButton1.TabIndex = 9
        Me.CSaveButton1.Text = "保存(&S)"
        '
        'CCloseButton1
        '
        Me.CCloseButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CCloseButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCloseButton1.Image = CType(resources.GetObject("CCloseButton1.Image"), System.Drawing.Image)
        Me.CCloseButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.CCloseButton1.Location = New System.Drawing.Point(306, 240)
        Me.CCloseButton1.Name = "CCloseButton1"
        Me.CCloseButton1.Size = New System.Drawing.Size(80, 30)
        Me.CCloseButton1.TabIndex = 10
        Me.CCloseButton1.Text = "关闭(&C)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(48, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 14)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "联系人"
        '
        'edtMan
        '
        Me.edtMan.EnterMoveNextControl = True
        Me.edtMan.Location = New System.Drawing.Point(163, 62)
        Me.edtMan.Name = "edtMan"
        Me.edtMan.Size = New System.Drawing.Size(100, 21)
        Me.edtMan.TabIndex = 11
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(48, 92)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 14)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "联系人手机号*"
        '
        'edtMobile
        '
        Me.edtMobile.EnterMoveNextControl = True
        Me.edtMobile.Location = New System.Drawing.Point(163, 89)
        Me.edtMobile.Name = "edtMobile"
        Me.edtMobile.Size = New System.Drawing.Size(100, 21)
        Me.edtMobile.TabIndex = 13
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(48, 119)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 14)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "外协代码"
        '
        'edtID
        '
        Me.edtID.EnterMoveNextControl = True
        Me.edtID.Location = New System.Drawing.Point(163, 116)
        Me.edtID.Name = "edtID"
        Me.edtID.Properties.ReadOnly = True
        Me.edtID.Size = New System.Drawing.Size(100, 21)
        Me.edtID.TabIndex = 15
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(48, 146)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 14)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "密钥*"
        '
        'edtPwd
        '
        Me.edtPwd.EnterMoveNextControl = True
        Me.edtPwd.Location = New System.Drawing.Point(163, 143)
        Me.edtPwd.Name = "edtPwd"
        Me.edtPwd.Properties.MaxLength = 6
        Me.edtPwd.Size = New System.Drawing.Size(100, 21)
        Me.edtPwd.TabIndex = 17
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(282, 146)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(55, 14)
        Me.LinkLabel1.TabIndex = 19
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "随机生成"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(48, 250)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 14)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "*为必填项"
        '
        'chkDisable
        '
        Me.chkDisable.EnterMoveNextControl = True
        Me.chkDisable.Location = New System.Drawing.Point(161, 191)
        Me.chkDisable.Name = "chkDisable"
        Me.chkDisable.Properties.Caption = "禁止登陆"
        Me.chkDisable.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkDisable.Properties.ValueChecked = "1"
        Me.chkDisable.Properties.ValueUnchecked = "0"
        Me.chkDisable.Size = New System.Drawing.Size(102, 19)
        Me.chkDisable.TabIndex = 21
        '
        'frmWaixie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(403, 282)
        Me.Controls.Add(Me.chkDisable)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.edtPwd)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.edtID)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.edtMobile)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.edtMan)
        Me.Controls.Add(Me.CCloseButton1)
        Me.Controls.Add(Me.CSaveButton1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.edtWaixieName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWaixie"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "外协"
        CType(Me.edtWaixieName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtMan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtMobile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtPwd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDisable.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents edtWaixieName As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CSaveButton1 As TMS.GUI.Control.CSaveButton
    Friend WithEvents CCloseButton1 As TMS.GUI.Control.CCloseButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents edtMan As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents edtMobile As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents edtID As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents edtPwd As TMS.GUI.Control.CTextEdit
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents chkDisable As TMS.GUI.Control.CCheckEdit
End Class
