<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelPrice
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
        Me.CCheckEdit1 = New TMS.GUI.Control.CCheckEdit()
        Me.CCheckEdit2 = New TMS.GUI.Control.CCheckEdit()
        Me.CCheckEdit3 = New TMS.GUI.Control.CCheckEdit()
        Me.CConfirmButton1 = New TMS.GUI.Control.CConfirmButton()
        Me.CCancelButton1 = New TMS.GUI.Control.CCancelButton()
        Me.edtPrice = New TMS.GUI.Control.CTextEdit()
        Me.CCheckEdit4 = New TMS.GUI.Control.CCheckEdit()
        CType(Me.CCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CCheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CCheckEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CCheckEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CCheckEdit1
        '
        Me.CCheckEdit1.EditValue = CType(0, Decimal)
        Me.CCheckEdit1.EnterMoveNextControl = True
        Me.CCheckEdit1.Location = New System.Drawing.Point(55, 97)
        Me.CCheckEdit1.Name = "CCheckEdit1"
        Me.CCheckEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CCheckEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CCheckEdit1.Properties.Caption = "含税价"
        Me.CCheckEdit1.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.CCheckEdit1.Properties.ValueChecked = CType(1, Decimal)
        Me.CCheckEdit1.Properties.ValueUnchecked = CType(0, Decimal)
        Me.CCheckEdit1.Size = New System.Drawing.Size(109, 19)
        Me.CCheckEdit1.TabIndex = 186
        Me.CCheckEdit1.Tag = "PRICE_HS"
        '
        'CCheckEdit2
        '
        Me.CCheckEdit2.EditValue = CType(0, Decimal)
        Me.CCheckEdit2.EnterMoveNextControl = True
        Me.CCheckEdit2.Location = New System.Drawing.Point(55, 131)
        Me.CCheckEdit2.Name = "CCheckEdit2"
        Me.CCheckEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CCheckEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.CCheckEdit2.Properties.Caption = "不含税价"
        Me.CCheckEdit2.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.CCheckEdit2.Properties.ValueChecked = CType(1, Decimal)
        Me.CCheckEdit2.Properties.ValueUnchecked = CType(0, Decimal)
        Me.CCheckEdit2.Size = New System.Drawing.Size(109, 19)
        Me.CCheckEdit2.TabIndex = 186
        Me.CCheckEdit2.Tag = "PRICE_BHS"
        '
        'CCheckEdit3
        '
        Me.CCheckEdit3.EditValue = CType(0, Decimal)
        Me.CCheckEdit3.EnterMoveNextControl = True
        Me.CCheckEdit3.Location = New System.Drawing.Point(55, 167)
        Me.CCheckEdit3.Name = "CCheckEdit3"
        Me.CCheckEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CCheckEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.CCheckEdit3.Properties.Caption = "预估产值"
        Me.CCheckEdit3.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.CCheckEdit3.Properties.ValueChecked = CType(1, Decimal)
        Me.CCheckEdit3.Properties.ValueUnchecked = CType(0, Decimal)
        Me.CCheckEdit3.Size = New System.Drawing.Size(109, 19)
        Me.CCheckEdit3.TabIndex = 186
        Me.CCheckEdit3.Tag = "ESTIMATE_VALUE"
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
        Me.CConfirmButton1.ButtonColor = TMS.GUI.Control.buttonColor.blue
        Me.CConfirmButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CConfirmButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CConfirmButton1.ImageLocation = CType(1, DevExpress.XtraEditors.ImageLocation)
        Me.CConfirmButton1.Location = New System.Drawing.Point(28, 227)
        Me.CConfirmButton1.Name = "CConfirmButton1"
        Me.CConfirmButton1.Size = New System.Drawing.Size(80, 30)
        Me.CConfirmButton1.TabIndex = 188
        Me.CConfirmButton1.Text = "确定(&O)"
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
        Me.CCancelButton1.ButtonColor = TMS.GUI.Control.buttonColor.black
        Me.CCancelButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CCancelButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCancelButton1.ImageLocation = CType(1, DevExpress.XtraEditors.ImageLocation)
        Me.CCancelButton1.Location = New System.Drawing.Point(126, 227)
        Me.CCancelButton1.Name = "CCancelButton1"
        Me.CCancelButton1.Size = New System.Drawing.Size(80, 30)
        Me.CCancelButton1.TabIndex = 187
        Me.CCancelButton1.Text = "取消(&C)"
        '
        'edtPrice
        '
        Me.edtPrice.EnterMoveNextControl = True
        Me.edtPrice.Location = New System.Drawing.Point(13, 9)
        Me.edtPrice.Name = "edtPrice"
        Me.edtPrice.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtPrice.Properties.Appearance.Options.UseForeColor = True
        Me.edtPrice.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtPrice.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtPrice.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtPrice.Size = New System.Drawing.Size(178, 23)
        Me.edtPrice.TabIndex = 189
        Me.edtPrice.Tag = "S_CONTRACT.SEQ_NO"
        Me.edtPrice.Visible = False
        '
        'CCheckEdit4
        '
        Me.CCheckEdit4.EditValue = CType(0, Decimal)
        Me.CCheckEdit4.EnterMoveNextControl = True
        Me.CCheckEdit4.Location = New System.Drawing.Point(55, 62)
        Me.CCheckEdit4.Name = "CCheckEdit4"
        Me.CCheckEdit4.Properties.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CCheckEdit4.Properties.Appearance.Options.UseForeColor = True
        Me.CCheckEdit4.Properties.Caption = "运费收入"
        Me.CCheckEdit4.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        Me.CCheckEdit4.Properties.ValueChecked = CType(1, Decimal)
        Me.CCheckEdit4.Properties.ValueUnchecked = CType(0, Decimal)
        Me.CCheckEdit4.Size = New System.Drawing.Size(109, 19)
        Me.CCheckEdit4.TabIndex = 186
        Me.CCheckEdit4.Tag = "UNIT_RATE"
        '
        'frmSelPrice
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(218, 273)
        Me.Controls.Add(Me.edtPrice)
        Me.Controls.Add(Me.CConfirmButton1)
        Me.Controls.Add(Me.CCancelButton1)
        Me.Controls.Add(Me.CCheckEdit4)
        Me.Controls.Add(Me.CCheckEdit3)
        Me.Controls.Add(Me.CCheckEdit2)
        Me.Controls.Add(Me.CCheckEdit1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelPrice"
        Me.Text = "选择需匹配的项目"
        CType(Me.CCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CCheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CCheckEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CCheckEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CCheckEdit1 As TMS.GUI.Control.CCheckEdit
    Friend WithEvents CCheckEdit2 As TMS.GUI.Control.CCheckEdit
    Friend WithEvents CCheckEdit3 As TMS.GUI.Control.CCheckEdit
    Friend WithEvents CConfirmButton1 As TMS.GUI.Control.CConfirmButton
    Friend WithEvents CCancelButton1 As TMS.GUI.Control.CCancelButton
    Friend WithEvents edtPrice As TMS.GUI.Control.CTextEdit
    Friend WithEvents CCheckEdit4 As TMS.GUI.Control.CCheckEdit
End Class
