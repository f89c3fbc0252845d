<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDbMonth
    Inherits TMS.GUI.Control.CUserControl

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
        Me.PivotGridControl1 = New DevExpress.XtraPivotGrid.PivotGridControl
        Me.CSearchButton1 = New TMS.GUI.Control.CSearchButton
        Me.CResetButton1 = New TMS.GUI.Control.CResetButton
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.pnl.SuspendLayout()
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnl
        '
        Me.pnl.Appearance.BackColor = System.Drawing.Color.White
        Me.pnl.Appearance.Options.UseBackColor = True
        Me.pnl.Controls.Add(Me.FlowLayoutPanel1)
        Me.pnl.Controls.Add(Me.CResetButton1)
        Me.pnl.Controls.Add(Me.CSearchButton1)
        Me.pnl.Controls.Add(Me.PivotGridControl1)
        Me.pnl.Size = New System.Drawing.Size(1050, 645)
        '
        'PivotGridControl1
        '
        Me.PivotGridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PivotGridControl1.Appearance.Cell.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.PivotGridControl1.Appearance.Cell.Options.UseFont = True
        Me.PivotGridControl1.Appearance.ColumnHeaderArea.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.PivotGridControl1.Appearance.ColumnHeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.CustomTotalCell.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.PivotGridControl1.Appearance.CustomTotalCell.Options.UseFont = True
        Me.PivotGridControl1.Appearance.DataHeaderArea.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.PivotGridControl1.Appearance.DataHeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.Empty.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.PivotGridControl1.Appearance.Empty.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FieldHeader.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.PivotGridControl1.Appearance.FieldHeader.Options.UseFont = True
        Me.PivotGridControl1.Appearance.FieldValue.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.PivotGridControl1.Appearance.FieldValue.Options.UseFont = True
        Me.PivotGridControl1.Appearance.RowHeaderArea.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.PivotGridControl1.Appearance.RowHeaderArea.Options.UseFont = True
        Me.PivotGridControl1.Appearance.SelectedCell.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.PivotGridControl1.Appearance.SelectedCell.Options.UseFont = True
        Me.PivotGridControl1.Appearance.TotalCell.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.PivotGridControl1.Appearance.TotalCell.Options.UseFont = True
        Me.PivotGridControl1.Location = New System.Drawing.Point(41, 187)
        Me.PivotGridControl1.Name = "PivotGridControl1"
        Me.PivotGridControl1.Size = New System.Drawing.Size(963, 425)
        Me.PivotGridControl1.TabIndex = 0
        '
        'CSearchButton1
        '
        Me.CSearchButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CSearchButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.CSearchButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.CSearchButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSearchButton1.Appearance.Options.UseBackColor = True
        Me.CSearchButton1.Appearance.Options.UseBorderColor = True
        Me.CSearchButton1.Appearance.Options.UseForeColor = True
        Me.CSearchButton1.ButtonColor = TMS.GUI.Control.buttonColor.care
        Me.CSearchButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CSearchButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSearchButton1.Location = New System.Drawing.Point(810, 148)
        Me.CSearchButton1.Name = "CSearchButton1"
        Me.CSearchButton1.Size = New System.Drawing.Size(93, 33)
        Me.CSearchButton1.TabIndex = 1
        Me.CSearchButton1.Text = "检索(&F)"
        '
        'CResetButton1
        '
        Me.CResetButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CResetButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CResetButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.CResetButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CResetButton1.Appearance.Options.UseBackColor = True
        Me.CResetButton1.Appearance.Options.UseBorderColor = True
        Me.CResetButton1.Appearance.Options.UseForeColor = True
        Me.CResetButton1.ButtonColor = TMS.GUI.Control.buttonColor.normal
        Me.CResetButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CResetButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CResetButton1.Location = New System.Drawing.Point(909, 148)
        Me.CResetButton1.Name = "CResetButton1"
        Me.CResetButton1.Size = New System.Drawing.Size(93, 33)
        Me.CResetButton1.TabIndex = 2
        Me.CResetButton1.Text = "重置(&C)"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(41, 15)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(961, 127)
        Me.FlowLayoutPanel1.TabIndex = 3
        '
        'ucDbMonth
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.Name = "ucDbMonth"
        Me.Size = New System.Drawing.Size(1050, 645)
        Me.pnl.ResumeLayout(False)
        CType(Me.PivotGridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PivotGridControl1 As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents CResetButton1 As TMS.GUI.Control.CResetButton
    Friend WithEvents CSearchButton1 As TMS.GUI.Control.CSearchButton

End Class
