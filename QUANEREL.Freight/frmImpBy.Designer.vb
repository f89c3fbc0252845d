<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImpBy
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
        Me.edtVin = New TMS.GUI.Control.CCheckEdit()
        Me.edtVinWorkNo = New TMS.GUI.Control.CCheckEdit()
        Me.edtCarid = New TMS.GUI.Control.CCheckEdit()
        Me.edtWorkNo = New TMS.GUI.Control.CCheckEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.edtCol = New TMS.GUI.Control.CTextEdit()
        Me.edtOther = New TMS.GUI.Control.CCheckEdit()
        CType(Me.edtVin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtVinWorkNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCarid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtWorkNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtOther.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.CCancelButton1.ButtonColor = TMS.GUI.Control.buttonColor.Default
        Me.CCancelButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CCancelButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCancelButton1.ImageLocation = CType(1, DevExpress.XtraEditors.ImageLocation)
        Me.CCancelButton1.Location = New System.Drawing.Point(264, 298)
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
        Me.CConfirmButton1.ButtonColor = TMS.GUI.Control.buttonColor.Confirm
        Me.CConfirmButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CConfirmButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CConfirmButton1.ImageLocation = CType(1, DevExpress.XtraEditors.ImageLocation)
        Me.CConfirmButton1.Location = New System.Drawing.Point(94, 298)
        Me.CConfirmButton1.Name = "CConfirmButton1"
        Me.CConfirmButton1.Size = New System.Drawing.Size(150, 30)
        Me.CConfirmButton1.TabIndex = 2
        Me.CConfirmButton1.Text = "确定(&O)"
        '
        'edtVin
        '
        Me.edtVin.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edtVin.EnterMoveNextControl = True
        Me.edtVin.Location = New System.Drawing.Point(92, 67)
        Me.edtVin.Name = "edtVin"
        Me.edtVin.Properties.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.edtVin.Properties.Appearance.Options.UseFont = True
        Me.edtVin.Properties.Caption = "车架号"
        Me.edtVin.Properties.NullStyle = CType(0, DevExpress.XtraEditors.Controls.StyleIndeterminate)
        Me.edtVin.Properties.RadioGroupIndex = 1
        Me.edtVin.Properties.ValueChecked = New Decimal(New Integer() {1, 0, 0, 0})
        Me.edtVin.Properties.ValueUnchecked = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edtVin.Size = New System.Drawing.Size(120, 22)
        Me.edtVin.TabIndex = 99
        Me.edtVin.TabStop = False
        Me.edtVin.Tag = ""
        '
        'edtVinWorkNo
        '
        Me.edtVinWorkNo.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edtVinWorkNo.EnterMoveNextControl = True
        Me.edtVinWorkNo.Location = New System.Drawing.Point(92, 151)
        Me.edtVinWorkNo.Name = "edtVinWorkNo"
        Me.edtVinWorkNo.Properties.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.edtVinWorkNo.Properties.Appearance.Options.UseFont = True
        Me.edtVinWorkNo.Properties.Caption = "车架号+客户运单号"
        Me.edtVinWorkNo.Properties.NullStyle = CType(0, DevExpress.XtraEditors.Controls.StyleIndeterminate)
        Me.edtVinWorkNo.Properties.RadioGroupIndex = 1
        Me.edtVinWorkNo.Properties.ValueChecked = New Decimal(New Integer() {1, 0, 0, 0})
        Me.edtVinWorkNo.Properties.ValueUnchecked = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edtVinWorkNo.Size = New System.Drawing.Size(176, 22)
        Me.edtVinWorkNo.TabIndex = 100
        Me.edtVinWorkNo.TabStop = False
        Me.edtVinWorkNo.Tag = ""
        '
        'edtCarid
        '
        Me.edtCarid.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.edtCarid.EnterMoveNextControl = True
        Me.edtCarid.Location = New System.Drawing.Point(92, 193)
        Me.edtCarid.Name = "edtCarid"
        Me.edtCarid.Properties.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.edtCarid.Properties.Appearance.Options.UseFont = True
        Me.edtCarid.Properties.Caption = "CAR_ID(系统自带唯一编号)"
        Me.edtCarid.Properties.NullStyle = CType(0, DevExpress.XtraEditors.Controls.StyleIndeterminate)
        Me.edtCarid.Properties.RadioGroupIndex = 1
        Me.edtCarid.Properties.ValueChecked = New Decimal(New Integer() {1, 0, 0, 0})
        Me.edtCarid.Properties.ValueUnchecked = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edtCarid.Size = New System.Drawing.Size(188, 22)
        Me.edtCarid.TabIndex = 101
        Me.edtCarid.Tag = ""
        '
        'edtWorkNo
        '
        Me.edtWorkNo.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edtWorkNo.EnterMoveNextControl = True
        Me.edtWorkNo.Location = New System.Drawing.Point(92, 109)
        Me.edtWorkNo.Name = "edtWorkNo"
        Me.edtWorkNo.Properties.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.edtWorkNo.Properties.Appearance.Options.UseFont = True
        Me.edtWorkNo.Properties.Caption = "客户运单号"
        Me.edtWorkNo.Properties.NullStyle = CType(0, DevExpress.XtraEditors.Controls.StyleIndeterminate)
        Me.edtWorkNo.Properties.RadioGroupIndex = 1
        Me.edtWorkNo.Properties.ValueChecked = New Decimal(New Integer() {1, 0, 0, 0})
        Me.edtWorkNo.Properties.ValueUnchecked = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edtWorkNo.Size = New System.Drawing.Size(120, 22)
        Me.edtWorkNo.TabIndex = 102
        Me.edtWorkNo.TabStop = False
        Me.edtWorkNo.Tag = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(91, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(188, 17)
        Me.Label1.TabIndex = 103
        Me.Label1.Text = "导入前请先查询需要匹配的数据集" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'edtCol
        '
        Me.edtCol.EnterMoveNextControl = True
        Me.edtCol.Location = New System.Drawing.Point(169, 236)
        Me.edtCol.Name = "edtCol"
        Me.edtCol.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtCol.Properties.Appearance.Options.UseForeColor = True
        Me.edtCol.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtCol.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtCol.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtCol.Size = New System.Drawing.Size(119, 23)
        Me.edtCol.TabIndex = 104
        Me.edtCol.Tag = ""
        Me.edtCol.Visible = False
        '
        'edtOther
        '
        Me.edtOther.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edtOther.EnterMoveNextControl = True
        Me.edtOther.Location = New System.Drawing.Point(92, 236)
        Me.edtOther.Name = "edtOther"
        Me.edtOther.Properties.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.edtOther.Properties.Appearance.Options.UseFont = True
        Me.edtOther.Properties.Caption = " 其他"
        Me.edtOther.Properties.NullStyle = CType(0, DevExpress.XtraEditors.Controls.StyleIndeterminate)
        Me.edtOther.Properties.RadioGroupIndex = 1
        Me.edtOther.Properties.ValueChecked = New Decimal(New Integer() {1, 0, 0, 0})
        Me.edtOther.Properties.ValueUnchecked = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edtOther.Size = New System.Drawing.Size(71, 22)
        Me.edtOther.TabIndex = 105
        Me.edtOther.TabStop = False
        Me.edtOther.Tag = ""
        Me.edtOther.Visible = False
        '
        'frmImpBy
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.ClientSize = New System.Drawing.Size(380, 349)
        Me.Controls.Add(Me.edtOther)
        Me.Controls.Add(Me.edtCol)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.edtWorkNo)
        Me.Controls.Add(Me.edtCarid)
        Me.Controls.Add(Me.edtVinWorkNo)
        Me.Controls.Add(Me.edtVin)
        Me.Controls.Add(Me.CConfirmButton1)
        Me.Controls.Add(Me.CCancelButton1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmImpBy"
        Me.Text = "请选择导入数据的匹配规则"
        CType(Me.edtVin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtVinWorkNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCarid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtWorkNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtOther.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CCancelButton1 As TMS.GUI.Control.CCancelButton
    Friend WithEvents CConfirmButton1 As TMS.GUI.Control.CConfirmButton
    Friend WithEvents edtVin As TMS.GUI.Control.CCheckEdit
    Friend WithEvents edtVinWorkNo As TMS.GUI.Control.CCheckEdit
    Friend WithEvents edtCarid As TMS.GUI.Control.CCheckEdit
    Friend WithEvents edtWorkNo As TMS.GUI.Control.CCheckEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents edtCol As TMS.GUI.Control.CTextEdit
    Friend WithEvents edtOther As TMS.GUI.Control.CCheckEdit
End Class
