<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMutiCopy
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
        Me.CCancelButton1 = New TMS.GUI.Control.CCancelButton()
        Me.CConfirmButton1 = New TMS.GUI.Control.CConfirmButton()
        Me.edtVin = New TMS.GUI.Control.CMemoEdit()
        Me.edtCarNum = New TMS.GUI.Control.CTextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblAll = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkFen = New TMS.GUI.Control.CCheckEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.edtVinOri = New TMS.GUI.Control.CTextEdit()
        Me.edtCustomer = New TMS.GUI.Control.CTextEdit()
        Me.edtBrand = New TMS.GUI.Control.CTextEdit()
        CType(Me.edtVin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCarNum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtVinOri.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCustomer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtBrand.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CCancelButton1
        '
        Me.CCancelButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CCancelButton1.Appearance.BackColor = System.Drawing.Color.White
        Me.CCancelButton1.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CCancelButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CCancelButton1.Appearance.Options.UseBackColor = True
        Me.CCancelButton1.Appearance.Options.UseBorderColor = True
        Me.CCancelButton1.Appearance.Options.UseForeColor = True
        Me.CCancelButton1.ButtonColor = TMS.GUI.Control.buttonColor.cancel
        Me.CCancelButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CCancelButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCancelButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.CCancelButton1.Location = New System.Drawing.Point(326, 468)
        Me.CCancelButton1.Name = "CCancelButton1"
        Me.CCancelButton1.Size = New System.Drawing.Size(80, 30)
        Me.CCancelButton1.TabIndex = 1
        Me.CCancelButton1.Text = "取消(&C)"
        '
        'CConfirmButton1
        '
        Me.CConfirmButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CConfirmButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CConfirmButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CConfirmButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CConfirmButton1.Appearance.Options.UseBackColor = True
        Me.CConfirmButton1.Appearance.Options.UseBorderColor = True
        Me.CConfirmButton1.Appearance.Options.UseForeColor = True
        Me.CConfirmButton1.ButtonColor = TMS.GUI.Control.buttonColor.confirm
        Me.CConfirmButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CConfirmButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CConfirmButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.CConfirmButton1.Location = New System.Drawing.Point(240, 468)
        Me.CConfirmButton1.Name = "CConfirmButton1"
        Me.CConfirmButton1.Size = New System.Drawing.Size(80, 30)
        Me.CConfirmButton1.TabIndex = 2
        Me.CConfirmButton1.Text = "确定(&O)"
        '
        'edtVin
        '
        Me.edtVin.Location = New System.Drawing.Point(191, 84)
        Me.edtVin.Name = "edtVin"
        Me.edtVin.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtVin.Properties.Appearance.Options.UseForeColor = True
        Me.edtVin.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtVin.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtVin.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtVin.Size = New System.Drawing.Size(215, 331)
        Me.edtVin.TabIndex = 3
        '
        'edtCarNum
        '
        Me.edtCarNum.EnterMoveNextControl = True
        Me.edtCarNum.Location = New System.Drawing.Point(44, 84)
        Me.edtCarNum.Name = "edtCarNum"
        Me.edtCarNum.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtCarNum.Properties.Appearance.Options.UseForeColor = True
        Me.edtCarNum.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtCarNum.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtCarNum.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtCarNum.Size = New System.Drawing.Size(71, 23)
        Me.edtCarNum.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(35, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 17)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "复制新增台数"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(188, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 17)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "车架号"
        '
        'lblAll
        '
        Me.lblAll.AutoSize = True
        Me.lblAll.Location = New System.Drawing.Point(188, 431)
        Me.lblAll.Name = "lblAll"
        Me.lblAll.Size = New System.Drawing.Size(48, 17)
        Me.lblAll.TabIndex = 7
        Me.lblAll.Text = "共XX台"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(10, 131)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(137, 17)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "一次新增不能超过200台"
        '
        'chkFen
        '
        Me.chkFen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkFen.EditValue = True
        Me.chkFen.EnterMoveNextControl = True
        Me.chkFen.Location = New System.Drawing.Point(105, 470)
        Me.chkFen.Name = "chkFen"
        Me.chkFen.Properties.Caption = "复制分段"
        Me.chkFen.Size = New System.Drawing.Size(92, 19)
        Me.chkFen.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(24, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 17)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "原车架号"
        '
        'edtVinOri
        '
        Me.edtVinOri.EnterMoveNextControl = True
        Me.edtVinOri.Location = New System.Drawing.Point(86, 16)
        Me.edtVinOri.Name = "edtVinOri"
        Me.edtVinOri.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtVinOri.Properties.Appearance.Options.UseForeColor = True
        Me.edtVinOri.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtVinOri.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtVinOri.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtVinOri.Properties.ReadOnly = True
        Me.edtVinOri.Size = New System.Drawing.Size(127, 23)
        Me.edtVinOri.TabIndex = 11
        '
        'edtCustomer
        '
        Me.edtCustomer.EnterMoveNextControl = True
        Me.edtCustomer.Location = New System.Drawing.Point(219, 16)
        Me.edtCustomer.Name = "edtCustomer"
        Me.edtCustomer.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtCustomer.Properties.Appearance.Options.UseForeColor = True
        Me.edtCustomer.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtCustomer.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtCustomer.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtCustomer.Properties.ReadOnly = True
        Me.edtCustomer.Size = New System.Drawing.Size(72, 23)
        Me.edtCustomer.TabIndex = 12
        '
        'edtBrand
        '
        Me.edtBrand.EnterMoveNextControl = True
        Me.edtBrand.Location = New System.Drawing.Point(297, 16)
        Me.edtBrand.Name = "edtBrand"
        Me.edtBrand.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtBrand.Properties.Appearance.Options.UseForeColor = True
        Me.edtBrand.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtBrand.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtBrand.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtBrand.Properties.ReadOnly = True
        Me.edtBrand.Size = New System.Drawing.Size(109, 23)
        Me.edtBrand.TabIndex = 13
        '
        'frmMutiCopy
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.ClientSize = New System.Drawing.Size(433, 510)
        Me.Controls.Add(Me.edtBrand)
        Me.Controls.Add(Me.edtCustomer)
        Me.Controls.Add(Me.edtVinOri)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.chkFen)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblAll)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.edtCarNum)
        Me.Controls.Add(Me.edtVin)
        Me.Controls.Add(Me.CConfirmButton1)
        Me.Controls.Add(Me.CCancelButton1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMutiCopy"
        Me.Text = "批量复制新增"
        CType(Me.edtVin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCarNum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtVinOri.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCustomer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtBrand.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CCancelButton1 As TMS.GUI.Control.CCancelButton
    Friend WithEvents CConfirmButton1 As TMS.GUI.Control.CConfirmButton
    Friend WithEvents edtVin As TMS.GUI.Control.CMemoEdit
    Friend WithEvents edtCarNum As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblAll As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkFen As TMS.GUI.Control.CCheckEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents edtVinOri As TMS.GUI.Control.CTextEdit
    Friend WithEvents edtCustomer As TMS.GUI.Control.CTextEdit
    Friend WithEvents edtBrand As TMS.GUI.Control.CTextEdit
End Class
