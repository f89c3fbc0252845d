<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucOrderSan
    Inherits TMS.GUI.Control.CUserControl

    'UserControl 重写 Dispose，以清理组件列表。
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
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.CSearchButton1 = New TMS.GUI.Control.CSearchButton
        Me.CResetButton1 = New TMS.GUI.Control.CResetButton
        Me.edtFJZT = New TMS.GUI.Control.CComboBoxEdit
        Me.edtUser = New TMS.GUI.Control.CComboBoxEdit
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.CButton1 = New TMS.GUI.Control.CButton
        Me.pnl.SuspendLayout()
        CType(Me.edtFJZT.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtUser.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl
        '
        Me.pnl.Appearance.BackColor = System.Drawing.Color.White
        Me.pnl.Appearance.Options.UseBackColor = True
        Me.pnl.Controls.Add(Me.CButton1)
        Me.pnl.Controls.Add(Me.XtraTabControl1)
        Me.pnl.Controls.Add(Me.edtUser)
        Me.pnl.Controls.Add(Me.edtFJZT)
        Me.pnl.Controls.Add(Me.CResetButton1)
        Me.pnl.Controls.Add(Me.CSearchButton1)
        Me.pnl.Controls.Add(Me.FlowLayoutPanel1)
        Me.pnl.Margin = New System.Windows.Forms.Padding(4)
        Me.pnl.Size = New System.Drawing.Size(969, 514)
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(12, 21)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(945, 99)
        Me.FlowLayoutPanel1.TabIndex = 7
        '
        'CSearchButton1
        '
        Me.CSearchButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CSearchButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSearchButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CSearchButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSearchButton1.Appearance.Options.UseBackColor = True
        Me.CSearchButton1.Appearance.Options.UseBorderColor = True
        Me.CSearchButton1.Appearance.Options.UseForeColor = True
        Me.CSearchButton1.ButtonColor = TMS.GUI.Control.buttonColor.Green
        Me.CSearchButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CSearchButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSearchButton1.Location = New System.Drawing.Point(768, 131)
        Me.CSearchButton1.Name = "CSearchButton1"
        Me.CSearchButton1.Size = New System.Drawing.Size(87, 33)
        Me.CSearchButton1.TabIndex = 8
        Me.CSearchButton1.Text = "检索(&F)"
        '
        'CResetButton1
        '
        Me.CResetButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CResetButton1.Appearance.BackColor = System.Drawing.Color.White
        Me.CResetButton1.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CResetButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CResetButton1.Appearance.Options.UseBackColor = True
        Me.CResetButton1.Appearance.Options.UseBorderColor = True
        Me.CResetButton1.Appearance.Options.UseForeColor = True
        Me.CResetButton1.ButtonColor = TMS.GUI.Control.buttonColor.Normal
        Me.CResetButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CResetButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CResetButton1.Location = New System.Drawing.Point(865, 131)
        Me.CResetButton1.Name = "CResetButton1"
        Me.CResetButton1.Size = New System.Drawing.Size(87, 33)
        Me.CResetButton1.TabIndex = 9
        Me.CResetButton1.Text = "重置(&C)"
        '
        'edtFJZT
        '
        Me.edtFJZT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtFJZT.EditValue = "未完结"
        Me.edtFJZT.EnterMoveNextControl = True
        Me.edtFJZT.Location = New System.Drawing.Point(634, 141)
        Me.edtFJZT.Name = "edtFJZT"
        Me.edtFJZT.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtFJZT.Properties.Appearance.Options.UseForeColor = True
        Me.edtFJZT.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtFJZT.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtFJZT.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtFJZT.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtFJZT.Properties.Items.AddRange(New Object() {"未完结", "完结", "全部"})
        Me.edtFJZT.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.edtFJZT.Size = New System.Drawing.Size(109, 23)
        Me.edtFJZT.TabIndex = 83
        Me.edtFJZT.Tag = ""
        Me.edtFJZT.TypeCode = Nothing
        '
        'edtUser
        '
        Me.edtUser.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtUser.EditValue = ""
        Me.edtUser.EnterMoveNextControl = True
        Me.edtUser.Location = New System.Drawing.Point(519, 141)
        Me.edtUser.Name = "edtUser"
        Me.edtUser.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtUser.Properties.Appearance.Options.UseForeColor = True
        Me.edtUser.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtUser.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtUser.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtUser.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtUser.Size = New System.Drawing.Size(109, 23)
        Me.edtUser.TabIndex = 84
        Me.edtUser.Tag = ""
        Me.edtUser.TypeCode = "TS_SALES"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 170)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(945, 341)
        Me.XtraTabControl1.TabIndex = 86
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        Me.XtraTabControl1.TabPageWidth = 150
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage1.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(935, 305)
        Me.XtraTabPage1.Text = "散车"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage2.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(935, 305)
        Me.XtraTabPage2.Text = "整版"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Appearance.Header.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage3.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(935, 305)
        Me.XtraTabPage3.Text = "配板指令"
        '
        'CButton1
        '
        Me.CButton1.Appearance.BackColor = System.Drawing.Color.Gold
        Me.CButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.CButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton1.Appearance.Options.UseBackColor = True
        Me.CButton1.Appearance.Options.UseBorderColor = True
        Me.CButton1.Appearance.Options.UseForeColor = True
        Me.CButton1.ButtonColor = TMS.GUI.Control.buttonColor.YELLOW
        Me.CButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton1.Location = New System.Drawing.Point(15, 131)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(66, 33)
        Me.CButton1.TabIndex = 87
        Me.CButton1.Text = "配板"
        '
        'ucOrderSan
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "ucOrderSan"
        Me.Size = New System.Drawing.Size(969, 514)
        Me.pnl.ResumeLayout(False)
        CType(Me.edtFJZT.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtUser.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents CResetButton1 As TMS.GUI.Control.CResetButton
    Friend WithEvents CSearchButton1 As TMS.GUI.Control.CSearchButton
    Friend WithEvents edtFJZT As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents edtUser As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents CButton1 As TMS.GUI.Control.CButton

End Class
