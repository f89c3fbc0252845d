<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDriverPay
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

    '注意:  以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDriverPay))
        Me.CConfirmButton1 = New TMS.GUI.Control.CConfirmButton
        Me.CCancelButton1 = New TMS.GUI.Control.CCancelButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.edtPayBy = New TMS.GUI.Control.CTextEdit
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.edtPayAmount = New TMS.GUI.Control.CTextEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.edtPayOil = New TMS.GUI.Control.CTextEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.edtPayNo = New TMS.GUI.Control.CTextEdit
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.edtRemark = New TMS.GUI.Control.CMemoEdit
        Me.edtPayDate = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.edtPayType = New TMS.GUI.Control.CComboBoxEdit
        Me.edtCardNo = New TMS.GUI.Control.CTextEdit
        Me.Label10 = New System.Windows.Forms.Label
        Me.edtDriver = New TMS.GUI.Control.CTextEdit
        Me.Label11 = New System.Windows.Forms.Label
        CType(Me.edtPayBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtPayAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtPayOil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtPayNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtPayDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtPayDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtPayType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCardNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDriver.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CConfirmButton1
        '
        Me.CConfirmButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CConfirmButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CConfirmButton1.Image = CType(resources.GetObject("CConfirmButton1.Image"), System.Drawing.Image)
        Me.CConfirmButton1.ImageLocation = CType(1, DevExpress.XtraEditors.ImageLocation)
        Me.CConfirmButton1.Location = New System.Drawing.Point(215, 336)
        Me.CConfirmButton1.Name = "CConfirmButton1"
        Me.CConfirmButton1.Size = New System.Drawing.Size(80, 30)
        Me.CConfirmButton1.TabIndex = 3
        Me.CConfirmButton1.Text = "确定(&O)"
        '
        'CCancelButton1
        '
        Me.CCancelButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CCancelButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCancelButton1.Image = CType(resources.GetObject("CCancelButton1.Image"), System.Drawing.Image)
        Me.CCancelButton1.ImageLocation = CType(1, DevExpress.XtraEditors.ImageLocation)
        Me.CCancelButton1.Location = New System.Drawing.Point(301, 336)
        Me.CCancelButton1.Name = "CCancelButton1"
        Me.CCancelButton1.Size = New System.Drawing.Size(80, 30)
        Me.CCancelButton1.TabIndex = 4
        Me.CCancelButton1.Text = "取消(&C)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(89, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 14)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "付款人"
        '
        'edtPayBy
        '
        Me.edtPayBy.EnterMoveNextControl = True
        Me.edtPayBy.Location = New System.Drawing.Point(147, 40)
        Me.edtPayBy.Name = "edtPayBy"
        Me.edtPayBy.Properties.ReadOnly = True
        Me.edtPayBy.Size = New System.Drawing.Size(124, 21)
        Me.edtPayBy.TabIndex = 133
        Me.edtPayBy.Tag = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(77, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 14)
        Me.Label2.TabIndex = 134
        Me.Label2.Text = "付款时间"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(77, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 14)
        Me.Label3.TabIndex = 136
        Me.Label3.Text = "付款方式"
        '
        'edtPayAmount
        '
        Me.edtPayAmount.EnterMoveNextControl = True
        Me.edtPayAmount.Location = New System.Drawing.Point(147, 121)
        Me.edtPayAmount.Name = "edtPayAmount"
        Me.edtPayAmount.Size = New System.Drawing.Size(90, 21)
        Me.edtPayAmount.TabIndex = 139
        Me.edtPayAmount.Tag = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(101, 124)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 14)
        Me.Label4.TabIndex = 138
        Me.Label4.Text = "现金"
        '
        'edtPayOil
        '
        Me.edtPayOil.EnterMoveNextControl = True
        Me.edtPayOil.Location = New System.Drawing.Point(147, 148)
        Me.edtPayOil.Name = "edtPayOil"
        Me.edtPayOil.Size = New System.Drawing.Size(90, 21)
        Me.edtPayOil.TabIndex = 141
        Me.edtPayOil.Tag = ""
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(101, 151)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 14)
        Me.Label5.TabIndex = 140
        Me.Label5.Text = "油卡"
        '
        'edtPayNo
        '
        Me.edtPayNo.EnterMoveNextControl = True
        Me.edtPayNo.Location = New System.Drawing.Point(147, 175)
        Me.edtPayNo.Name = "edtPayNo"
        Me.edtPayNo.Size = New System.Drawing.Size(124, 21)
        Me.edtPayNo.TabIndex = 143
        Me.edtPayNo.Tag = ""
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 178)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 14)
        Me.Label6.TabIndex = 142
        Me.Label6.Text = "银行流水号/交易编号"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(101, 232)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 14)
        Me.Label7.TabIndex = 144
        Me.Label7.Text = "备注"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(243, 124)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(19, 14)
        Me.Label8.TabIndex = 146
        Me.Label8.Text = "元"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(243, 151)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(19, 14)
        Me.Label9.TabIndex = 147
        Me.Label9.Text = "元"
        '
        'edtRemark
        '
        Me.edtRemark.Location = New System.Drawing.Point(147, 229)
        Me.edtRemark.Name = "edtRemark"
        Me.edtRemark.Size = New System.Drawing.Size(124, 65)
        Me.edtRemark.TabIndex = 148
        '
        'edtPayDate
        '
        Me.edtPayDate.EditValue = Nothing
        Me.edtPayDate.EnterMoveNextControl = True
        Me.edtPayDate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.edtPayDate.Location = New System.Drawing.Point(147, 67)
        Me.edtPayDate.Name = "edtPayDate"
        Me.edtPayDate.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.edtPayDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtPayDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.edtPayDate.Size = New System.Drawing.Size(124, 21)
        Me.edtPayDate.TabIndex = 149
        '
        'edtPayType
        '
        Me.edtPayType.EnterMoveNextControl = True
        Me.edtPayType.Location = New System.Drawing.Point(147, 94)
        Me.edtPayType.Name = "edtPayType"
        Me.edtPayType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtPayType.Properties.Items.AddRange(New Object() {"银行转账", "电子支付", "现金", "支票"})
        Me.edtPayType.Size = New System.Drawing.Size(124, 21)
        Me.edtPayType.TabIndex = 150
        Me.edtPayType.TypeCode = Nothing
        '
        'edtCardNo
        '
        Me.edtCardNo.EnterMoveNextControl = True
        Me.edtCardNo.Location = New System.Drawing.Point(147, 202)
        Me.edtCardNo.Name = "edtCardNo"
        Me.edtCardNo.Size = New System.Drawing.Size(124, 21)
        Me.edtCardNo.TabIndex = 152
        Me.edtCardNo.Tag = ""
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(77, 205)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(55, 14)
        Me.Label10.TabIndex = 151
        Me.Label10.Text = "油卡卡号"
        '
        'edtDriver
        '
        Me.edtDriver.EnterMoveNextControl = True
        Me.edtDriver.Location = New System.Drawing.Point(147, 300)
        Me.edtDriver.Name = "edtDriver"
        Me.edtDriver.Properties.ReadOnly = True
        Me.edtDriver.Size = New System.Drawing.Size(124, 21)
        Me.edtDriver.TabIndex = 154
        Me.edtDriver.Tag = ""
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(89, 303)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(43, 14)
        Me.Label11.TabIndex = 153
        Me.Label11.Text = "收款人"
        '
        'frmDriverPay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(393, 378)
        Me.Controls.Add(Me.edtDriver)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.edtCardNo)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.edtPayType)
        Me.Controls.Add(Me.edtPayDate)
        Me.Controls.Add(Me.edtRemark)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.edtPayNo)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.edtPayOil)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.edtPayAmount)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.edtPayBy)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CCancelButton1)
        Me.Controls.Add(Me.CConfirmButton1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDriverPay"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "司机费用付款"
        CType(Me.edtPayBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtPayAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtPayOil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtPayNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtPayDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtPayDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtPayType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCardNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDriver.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CConfirmButton1 As TMS.GUI.Control.CConfirmButton
    Friend WithEvents CCancelButton1 As TMS.GUI.Control.CCancelButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents edtPayBy As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents edtPayAmount As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents edtPayOil As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents edtPayNo As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents edtRemark As TMS.GUI.Control.CMemoEdit
    Friend WithEvents edtPayDate As TMS.GUI.Control.CDateEdit
    Friend WithEvents edtPayType As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents edtCardNo As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents edtDriver As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
