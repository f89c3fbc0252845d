<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmColorSelect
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
        Me.CButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.CButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.CButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.CButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.CButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.CButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.CCancelButton1 = New TMS.GUI.Control.CCancelButton()
        Me.SuspendLayout()
        '
        'CButton1
        '
        Me.CButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(121, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CButton1.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton1.Appearance.Options.UseBackColor = True
        Me.CButton1.Appearance.Options.UseBorderColor = True
        Me.CButton1.Appearance.Options.UseForeColor = True
        Me.CButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton1.Location = New System.Drawing.Point(61, 65)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(87, 73)
        Me.CButton1.TabIndex = 3
        '
        'CButton2
        '
        Me.CButton2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(212, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.CButton2.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton2.Appearance.Options.UseBackColor = True
        Me.CButton2.Appearance.Options.UseBorderColor = True
        Me.CButton2.Appearance.Options.UseForeColor = True
        Me.CButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton2.Location = New System.Drawing.Point(184, 65)
        Me.CButton2.Name = "CButton2"
        Me.CButton2.Size = New System.Drawing.Size(87, 73)
        Me.CButton2.TabIndex = 4
        '
        'CButton3
        '
        Me.CButton3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(152, Byte), Integer))
        Me.CButton3.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton3.Appearance.Options.UseBackColor = True
        Me.CButton3.Appearance.Options.UseBorderColor = True
        Me.CButton3.Appearance.Options.UseForeColor = True
        Me.CButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton3.Location = New System.Drawing.Point(61, 161)
        Me.CButton3.Name = "CButton3"
        Me.CButton3.Size = New System.Drawing.Size(87, 73)
        Me.CButton3.TabIndex = 5
        '
        'CButton4
        '
        Me.CButton4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.CButton4.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton4.Appearance.Options.UseBackColor = True
        Me.CButton4.Appearance.Options.UseBorderColor = True
        Me.CButton4.Appearance.Options.UseForeColor = True
        Me.CButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton4.Location = New System.Drawing.Point(184, 161)
        Me.CButton4.Name = "CButton4"
        Me.CButton4.Size = New System.Drawing.Size(87, 73)
        Me.CButton4.TabIndex = 6
        '
        'CButton5
        '
        Me.CButton5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(190, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.CButton5.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton5.Appearance.Options.UseBackColor = True
        Me.CButton5.Appearance.Options.UseBorderColor = True
        Me.CButton5.Appearance.Options.UseForeColor = True
        Me.CButton5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton5.Location = New System.Drawing.Point(307, 65)
        Me.CButton5.Name = "CButton5"
        Me.CButton5.Size = New System.Drawing.Size(87, 73)
        Me.CButton5.TabIndex = 7
        '
        'CButton6
        '
        Me.CButton6.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton6.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton6.Appearance.Options.UseBackColor = True
        Me.CButton6.Appearance.Options.UseBorderColor = True
        Me.CButton6.Appearance.Options.UseForeColor = True
        Me.CButton6.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton6.Location = New System.Drawing.Point(307, 161)
        Me.CButton6.Name = "CButton6"
        Me.CButton6.Size = New System.Drawing.Size(87, 73)
        Me.CButton6.TabIndex = 8
        '
        'CCancelButton1
        '
        Me.CCancelButton1.Appearance.BackColor = System.Drawing.Color.White
        Me.CCancelButton1.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CCancelButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CCancelButton1.Appearance.Options.UseBackColor = True
        Me.CCancelButton1.Appearance.Options.UseBorderColor = True
        Me.CCancelButton1.Appearance.Options.UseForeColor = True
        Me.CCancelButton1.ButtonColor = TMS.GUI.Control.buttonColor.RED
        Me.CCancelButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CCancelButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCancelButton1.Location = New System.Drawing.Point(356, 293)
        Me.CCancelButton1.Name = "CCancelButton1"
        Me.CCancelButton1.Size = New System.Drawing.Size(89, 34)
        Me.CCancelButton1.TabIndex = 9
        Me.CCancelButton1.Text = "取消(&C)"
        '
        'frmColorSelect
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.ClientSize = New System.Drawing.Size(477, 339)
        Me.Controls.Add(Me.CCancelButton1)
        Me.Controls.Add(Me.CButton6)
        Me.Controls.Add(Me.CButton5)
        Me.Controls.Add(Me.CButton4)
        Me.Controls.Add(Me.CButton3)
        Me.Controls.Add(Me.CButton2)
        Me.Controls.Add(Me.CButton1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmColorSelect"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "选择颜色"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CCancelButton1 As TMS.GUI.Control.CCancelButton
End Class
