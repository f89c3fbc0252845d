<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTransLine
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucTransLine))
        Me.btnDel = New System.Windows.Forms.PictureBox
        Me.edtAmount = New TMS.GUI.Control.CTextEdit
        Me.edtDel1 = New TMS.GUI.Control.CMRUEdit
        Me.edtSupplier1 = New TMS.GUI.Control.CPopupEdit
        Me.lblExcType = New System.Windows.Forms.Label
        Me.edtTransBY = New TMS.GUI.Control.CMRUEdit
        CType(Me.btnDel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDel1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtSupplier1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtTransBY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnDel
        '
        Me.btnDel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDel.Image = CType(resources.GetObject("btnDel.Image"), System.Drawing.Image)
        Me.btnDel.Location = New System.Drawing.Point(568, 3)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(22, 21)
        Me.btnDel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnDel.TabIndex = 122
        Me.btnDel.TabStop = False
        '
        'edtAmount
        '
        Me.edtAmount.EnterMoveNextControl = True
        Me.edtAmount.Location = New System.Drawing.Point(365, 2)
        Me.edtAmount.Name = "edtAmount"
        Me.edtAmount.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtAmount.Properties.Appearance.Options.UseForeColor = True
        Me.edtAmount.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtAmount.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtAmount.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtAmount.Properties.NullValuePrompt = "应付运费"
        Me.edtAmount.Properties.NullValuePromptShowForEmptyValue = True
        Me.edtAmount.Size = New System.Drawing.Size(90, 23)
        Me.edtAmount.TabIndex = 120
        Me.edtAmount.Tag = ""
        '
        'edtDel1
        '
        Me.edtDel1.EnterMoveNextControl = True
        Me.edtDel1.Location = New System.Drawing.Point(205, 2)
        Me.edtDel1.Name = "edtDel1"
        Me.edtDel1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtDel1.Properties.Appearance.Options.UseForeColor = True
        Me.edtDel1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtDel1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtDel1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtDel1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtDel1.Properties.NullValuePrompt = "目的地/中转点"
        Me.edtDel1.Properties.NullValuePromptShowForEmptyValue = True
        Me.edtDel1.Size = New System.Drawing.Size(154, 23)
        Me.edtDel1.TabIndex = 119
        Me.edtDel1.Tag = ""
        Me.edtDel1.TypeCode = "TS_DEL"
        '
        'edtSupplier1
        '
        Me.edtSupplier1.EnterMoveNextControl = True
        Me.edtSupplier1.Location = New System.Drawing.Point(84, 2)
        Me.edtSupplier1.Name = "edtSupplier1"
        Me.edtSupplier1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtSupplier1.Properties.Appearance.Options.UseForeColor = True
        Me.edtSupplier1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtSupplier1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtSupplier1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtSupplier1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtSupplier1.Properties.NullValuePrompt = "承运人"
        Me.edtSupplier1.Properties.NullValuePromptShowForEmptyValue = True
        Me.edtSupplier1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.edtSupplier1.Size = New System.Drawing.Size(116, 23)
        Me.edtSupplier1.TabIndex = 118
        Me.edtSupplier1.Tag = ""
        Me.edtSupplier1.TypeCode = "TS_SUPPLIER"
        '
        'lblExcType
        '
        Me.lblExcType.AutoSize = True
        Me.lblExcType.Font = New System.Drawing.Font("微软雅黑", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lblExcType.Location = New System.Drawing.Point(7, 3)
        Me.lblExcType.Name = "lblExcType"
        Me.lblExcType.Size = New System.Drawing.Size(37, 19)
        Me.lblExcType.TabIndex = 121
        Me.lblExcType.Text = "提车"
        '
        'edtTransBY
        '
        Me.edtTransBY.EnterMoveNextControl = True
        Me.edtTransBY.Location = New System.Drawing.Point(461, 2)
        Me.edtTransBY.Name = "edtTransBY"
        Me.edtTransBY.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtTransBY.Properties.Appearance.Options.UseForeColor = True
        Me.edtTransBY.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtTransBY.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtTransBY.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtTransBY.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtTransBY.Properties.NullValuePrompt = "调度"
        Me.edtTransBY.Properties.NullValuePromptShowForEmptyValue = True
        Me.edtTransBY.Size = New System.Drawing.Size(96, 23)
        Me.edtTransBY.TabIndex = 123
        Me.edtTransBY.Tag = ""
        Me.edtTransBY.TypeCode = "TS_USER"
        '
        'ucTransLine
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.edtTransBY)
        Me.Controls.Add(Me.btnDel)
        Me.Controls.Add(Me.edtAmount)
        Me.Controls.Add(Me.edtDel1)
        Me.Controls.Add(Me.edtSupplier1)
        Me.Controls.Add(Me.lblExcType)
        Me.Name = "ucTransLine"
        Me.Size = New System.Drawing.Size(735, 29)
        CType(Me.btnDel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDel1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtSupplier1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtTransBY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnDel As System.Windows.Forms.PictureBox
    Friend WithEvents edtAmount As TMS.GUI.Control.CTextEdit
    Friend WithEvents edtDel1 As TMS.GUI.Control.CMRUEdit
    Friend WithEvents edtSupplier1 As TMS.GUI.Control.CPopupEdit
    Friend WithEvents lblExcType As System.Windows.Forms.Label
    Friend WithEvents edtTransBY As TMS.GUI.Control.CMRUEdit

End Class
