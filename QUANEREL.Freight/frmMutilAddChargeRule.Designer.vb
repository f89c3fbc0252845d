Imports TMS.GUI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMutilAddChargeRule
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMutilAddChargeRule))
        Me.CConfirmButton1 = New TMS.GUI.Control.CConfirmButton()
        Me.CCancelButton1 = New TMS.GUI.Control.CCancelButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.edtPOL = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.edtDEL_SHOP = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.edtDEL_AREA = New DevExpress.XtraEditors.TextEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.edtDEL_CITY = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.edtDEL_TOWN = New DevExpress.XtraEditors.TextEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.edtCAR_TYPE = New DevExpress.XtraEditors.TextEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.edtBRAND = New DevExpress.XtraEditors.TextEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.edtNum = New DevExpress.XtraEditors.SpinEdit()
        Me.edtCustomer = New TMS.GUI.Control.CTextEdit()
        CType(Me.edtPOL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDEL_SHOP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDEL_AREA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDEL_CITY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDEL_TOWN.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCAR_TYPE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtBRAND.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtNum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCustomer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CConfirmButton1
        '
        Me.CConfirmButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CConfirmButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CConfirmButton1.Image = CType(resources.GetObject("CConfirmButton1.Image"), System.Drawing.Image)
        Me.CConfirmButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.CConfirmButton1.Location = New System.Drawing.Point(68, 320)
        Me.CConfirmButton1.Name = "CConfirmButton1"
        Me.CConfirmButton1.Size = New System.Drawing.Size(80, 30)
        Me.CConfirmButton1.TabIndex = 1
        Me.CConfirmButton1.Text = "确定(&O)"
        '
        'CCancelButton1
        '
        Me.CCancelButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CCancelButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCancelButton1.Image = CType(resources.GetObject("CCancelButton1.Image"), System.Drawing.Image)
        Me.CCancelButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.CCancelButton1.Location = New System.Drawing.Point(155, 320)
        Me.CCancelButton1.Name = "CCancelButton1"
        Me.CCancelButton1.Size = New System.Drawing.Size(80, 30)
        Me.CCancelButton1.TabIndex = 2
        Me.CCancelButton1.Text = "取消(&C)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 14)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "客户名称"
        '
        'edtPOL
        '
        Me.edtPOL.Location = New System.Drawing.Point(82, 55)
        Me.edtPOL.Name = "edtPOL"
        Me.edtPOL.Size = New System.Drawing.Size(100, 21)
        Me.edtPOL.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 14)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "出发地"
        '
        'edtDEL_SHOP
        '
        Me.edtDEL_SHOP.Location = New System.Drawing.Point(82, 82)
        Me.edtDEL_SHOP.Name = "edtDEL_SHOP"
        Me.edtDEL_SHOP.Size = New System.Drawing.Size(100, 21)
        Me.edtDEL_SHOP.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(18, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 14)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "经销店"
        '
        'edtDEL_AREA
        '
        Me.edtDEL_AREA.Location = New System.Drawing.Point(82, 109)
        Me.edtDEL_AREA.Name = "edtDEL_AREA"
        Me.edtDEL_AREA.Size = New System.Drawing.Size(100, 21)
        Me.edtDEL_AREA.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(18, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 14)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "省"
        '
        'edtDEL_CITY
        '
        Me.edtDEL_CITY.Location = New System.Drawing.Point(82, 136)
        Me.edtDEL_CITY.Name = "edtDEL_CITY"
        Me.edtDEL_CITY.Size = New System.Drawing.Size(100, 21)
        Me.edtDEL_CITY.TabIndex = 12
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(18, 139)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(19, 14)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "市"
        '
        'edtDEL_TOWN
        '
        Me.edtDEL_TOWN.Location = New System.Drawing.Point(82, 163)
        Me.edtDEL_TOWN.Name = "edtDEL_TOWN"
        Me.edtDEL_TOWN.Size = New System.Drawing.Size(100, 21)
        Me.edtDEL_TOWN.TabIndex = 14
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(18, 166)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(19, 14)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "县"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(18, 193)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 14)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "车型"
        '
        'edtCAR_TYPE
        '
        Me.edtCAR_TYPE.Location = New System.Drawing.Point(82, 190)
        Me.edtCAR_TYPE.Name = "edtCAR_TYPE"
        Me.edtCAR_TYPE.Size = New System.Drawing.Size(100, 21)
        Me.edtCAR_TYPE.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(18, 220)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 14)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "品牌"
        '
        'edtBRAND
        '
        Me.edtBRAND.Location = New System.Drawing.Point(82, 217)
        Me.edtBRAND.Name = "edtBRAND"
        Me.edtBRAND.Size = New System.Drawing.Size(100, 21)
        Me.edtBRAND.TabIndex = 12
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(21, 287)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(55, 14)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "新增条数"
        '
        'edtNum
        '
        Me.edtNum.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.edtNum.Location = New System.Drawing.Point(92, 284)
        Me.edtNum.Name = "edtNum"
        Me.edtNum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtNum.Size = New System.Drawing.Size(65, 21)
        Me.edtNum.TabIndex = 17
        '
        'edtCustomer
        '
        Me.edtCustomer.EnterMoveNextControl = True
        Me.edtCustomer.Location = New System.Drawing.Point(82, 28)
        Me.edtCustomer.Name = "edtCustomer"
        Me.edtCustomer.Size = New System.Drawing.Size(100, 21)
        Me.edtCustomer.TabIndex = 18
        '
        'frmMutilAddChargeRule
        '
        Me.ClientSize = New System.Drawing.Size(246, 358)
        Me.Controls.Add(Me.edtCustomer)
        Me.Controls.Add(Me.edtNum)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.edtDEL_TOWN)
        Me.Controls.Add(Me.edtBRAND)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.edtDEL_CITY)
        Me.Controls.Add(Me.edtCAR_TYPE)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.edtDEL_AREA)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.edtDEL_SHOP)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.edtPOL)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CCancelButton1)
        Me.Controls.Add(Me.CConfirmButton1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMutilAddChargeRule"
        Me.Text = "批量新增"
        CType(Me.edtPOL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDEL_SHOP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDEL_AREA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDEL_CITY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDEL_TOWN.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCAR_TYPE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtBRAND.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtNum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCustomer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CConfirmButton1 As TMS.GUI.Control.CConfirmButton
    Friend WithEvents CCancelButton1 As TMS.GUI.Control.CCancelButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents edtPOL As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents edtDEL_SHOP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents edtDEL_AREA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents edtDEL_CITY As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents edtDEL_TOWN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents edtCAR_TYPE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents edtBRAND As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents edtNum As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents edtCustomer As TMS.GUI.Control.CTextEdit
End Class
