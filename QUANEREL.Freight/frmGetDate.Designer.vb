<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGetDate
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
        Me.components = New System.ComponentModel.Container
        Me.edtDate = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.lblText = New System.Windows.Forms.Label
        Me.CConfirmButton1 = New TMS.GUI.Control.CConfirmButton
        Me.CCancelButton1 = New TMS.GUI.Control.CCancelButton
        CType(Me.edtDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'edtDate
        '
        Me.edtDate.EditValue = Nothing
        Me.edtDate.EnterMoveNextControl = True
        Me.edtDate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.edtDate.Location = New System.Drawing.Point(147, 74)
        Me.edtDate.Name = "edtDate"
        Me.edtDate.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtDate.Properties.Appearance.Options.UseForeColor = True
        Me.edtDate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtDate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtDate.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.edtDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtDate.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.edtDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtDate.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.edtDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edtDate.Size = New System.Drawing.Size(231, 23)
        Me.edtDate.TabIndex = 0
        '
        'lblText
        '
        Me.lblText.AutoSize = True
        Me.lblText.Location = New System.Drawing.Point(47, 77)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(32, 17)
        Me.lblText.TabIndex = 1
        Me.lblText.Text = "标题"
        '
        'CConfirmButton1
        '
        Me.CConfirmButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CConfirmButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CConfirmButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CConfirmButton1.Appearance.Options.UseBackColor = True
        Me.CConfirmButton1.Appearance.Options.UseBorderColor = True
        Me.CConfirmButton1.Appearance.Options.UseForeColor = True
        Me.CConfirmButton1.ButtonColor = TMS.GUI.Control.buttonColor.White
        Me.CConfirmButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CConfirmButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CConfirmButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.CConfirmButton1.Location = New System.Drawing.Point(212, 149)
        Me.CConfirmButton1.Name = "CConfirmButton1"
        Me.CConfirmButton1.Size = New System.Drawing.Size(80, 30)
        Me.CConfirmButton1.TabIndex = 2
        Me.CConfirmButton1.Text = "确定(&O)"
        '
        'CCancelButton1
        '
        Me.CCancelButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CCancelButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CCancelButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CCancelButton1.Appearance.Options.UseBackColor = True
        Me.CCancelButton1.Appearance.Options.UseBorderColor = True
        Me.CCancelButton1.Appearance.Options.UseForeColor = True
        Me.CCancelButton1.ButtonColor = TMS.GUI.Control.buttonColor.White
        Me.CCancelButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CCancelButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCancelButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.CCancelButton1.Location = New System.Drawing.Point(298, 149)
        Me.CCancelButton1.Name = "CCancelButton1"
        Me.CCancelButton1.Size = New System.Drawing.Size(80, 30)
        Me.CCancelButton1.TabIndex = 3
        Me.CCancelButton1.Text = "取消(&C)"
        '
        'frmGetDate
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.ClientSize = New System.Drawing.Size(406, 191)
        Me.Controls.Add(Me.CCancelButton1)
        Me.Controls.Add(Me.CConfirmButton1)
        Me.Controls.Add(Me.lblText)
        Me.Controls.Add(Me.edtDate)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGetDate"
        CType(Me.edtDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents edtDate As TMS.GUI.Control.CDateEdit
    Friend WithEvents lblText As System.Windows.Forms.Label
    Friend WithEvents CConfirmButton1 As TMS.GUI.Control.CConfirmButton
    Friend WithEvents CCancelButton1 As TMS.GUI.Control.CCancelButton
End Class
