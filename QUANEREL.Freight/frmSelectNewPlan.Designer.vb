<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectNewPlan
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
        Me.chkQuick = New TMS.GUI.Control.CCheckEdit()
        Me.chkEmpty = New TMS.GUI.Control.CCheckEdit()
        Me.chkDb1 = New TMS.GUI.Control.CCheckEdit()
        Me.chkDbMuti = New TMS.GUI.Control.CCheckEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CButton1 = New TMS.GUI.Control.CButton()
        Me.CButton2 = New TMS.GUI.Control.CButton()
        CType(Me.chkQuick.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEmpty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDb1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDbMuti.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkQuick
        '
        Me.chkQuick.EditValue = True
        Me.chkQuick.EnterMoveNextControl = True
        Me.chkQuick.Location = New System.Drawing.Point(82, 124)
        Me.chkQuick.Name = "chkQuick"
        Me.chkQuick.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkQuick.Properties.Appearance.Options.UseFont = True
        Me.chkQuick.Properties.Caption = "快捷发运"
        Me.chkQuick.Properties.RadioGroupIndex = 1
        Me.chkQuick.Size = New System.Drawing.Size(106, 22)
        Me.chkQuick.TabIndex = 3
        '
        'chkEmpty
        '
        Me.chkEmpty.EnterMoveNextControl = True
        Me.chkEmpty.Location = New System.Drawing.Point(228, 124)
        Me.chkEmpty.Name = "chkEmpty"
        Me.chkEmpty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEmpty.Properties.Appearance.Options.UseFont = True
        Me.chkEmpty.Properties.Caption = "空指令"
        Me.chkEmpty.Properties.RadioGroupIndex = 1
        Me.chkEmpty.Size = New System.Drawing.Size(106, 22)
        Me.chkEmpty.TabIndex = 4
        Me.chkEmpty.TabStop = False
        '
        'chkDb1
        '
        Me.chkDb1.EnterMoveNextControl = True
        Me.chkDb1.Location = New System.Drawing.Point(82, 256)
        Me.chkDb1.Name = "chkDb1"
        Me.chkDb1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDb1.Properties.Appearance.Options.UseFont = True
        Me.chkDb1.Properties.Caption = "单板车指令"
        Me.chkDb1.Properties.RadioGroupIndex = 1
        Me.chkDb1.Size = New System.Drawing.Size(106, 22)
        Me.chkDb1.TabIndex = 3
        Me.chkDb1.TabStop = False
        '
        'chkDbMuti
        '
        Me.chkDbMuti.EnterMoveNextControl = True
        Me.chkDbMuti.Location = New System.Drawing.Point(228, 256)
        Me.chkDbMuti.Name = "chkDbMuti"
        Me.chkDbMuti.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDbMuti.Properties.Appearance.Options.UseFont = True
        Me.chkDbMuti.Properties.Caption = "多板车批量指令"
        Me.chkDbMuti.Properties.RadioGroupIndex = 1
        Me.chkDbMuti.Size = New System.Drawing.Size(138, 22)
        Me.chkDbMuti.TabIndex = 4
        Me.chkDbMuti.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(33, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 17)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "常规发运"
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(19, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(389, 1)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "常规发运"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(31, 192)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 17)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "倒短/移库"
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Location = New System.Drawing.Point(19, 200)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(390, 1)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "常规发运"
        '
        'CButton1
        '
        Me.CButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton1.Appearance.Options.UseBackColor = True
        Me.CButton1.Appearance.Options.UseBorderColor = True
        Me.CButton1.Appearance.Options.UseForeColor = True
        Me.CButton1.ButtonColor = TMS.GUI.Control.buttonColor.Add
        Me.CButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton1.Location = New System.Drawing.Point(230, 357)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(90, 38)
        Me.CButton1.TabIndex = 7
        Me.CButton1.Text = "确定"
        '
        'CButton2
        '
        Me.CButton2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton2.Appearance.Options.UseBackColor = True
        Me.CButton2.Appearance.Options.UseBorderColor = True
        Me.CButton2.Appearance.Options.UseForeColor = True
        Me.CButton2.ButtonColor = TMS.GUI.Control.buttonColor.Default
        Me.CButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton2.Location = New System.Drawing.Point(84, 357)
        Me.CButton2.Name = "CButton2"
        Me.CButton2.Size = New System.Drawing.Size(90, 38)
        Me.CButton2.TabIndex = 8
        Me.CButton2.Text = "取消"
        '
        'frmSelectNewPlan
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(439, 430)
        Me.Controls.Add(Me.CButton2)
        Me.Controls.Add(Me.CButton1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.chkDb1)
        Me.Controls.Add(Me.chkQuick)
        Me.Controls.Add(Me.chkDbMuti)
        Me.Controls.Add(Me.chkEmpty)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelectNewPlan"
        Me.Text = "选择快捷发运类型"
        CType(Me.chkQuick.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEmpty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDb1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDbMuti.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkQuick As TMS.GUI.Control.CCheckEdit
    Friend WithEvents chkEmpty As TMS.GUI.Control.CCheckEdit
    Friend WithEvents chkDb1 As TMS.GUI.Control.CCheckEdit
    Friend WithEvents chkDbMuti As TMS.GUI.Control.CCheckEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CButton1 As TMS.GUI.Control.CButton
    Friend WithEvents CButton2 As TMS.GUI.Control.CButton
End Class
