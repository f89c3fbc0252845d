<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCopyVIN2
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCopyVIN2))
        Me.edtList = New DevExpress.XtraEditors.MemoEdit()
        Me.CConfirmButton1 = New TMS.GUI.Control.CConfirmButton()
        Me.CCancelButton1 = New TMS.GUI.Control.CCancelButton()
        Me.btnClear = New TMS.GUI.Control.CButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.edtBrand = New TMS.GUI.Control.CComboBoxEdit()
        Me.edtF1 = New TMS.GUI.Control.CTextEdit()
        Me.F1 = New System.Windows.Forms.Label()
        Me.edtCustomer = New TMS.GUI.Control.CComboBoxEdit()
        Me.edtDelCity = New TMS.GUI.Control.CTextEdit()
        Me.edtPolCity = New TMS.GUI.Control.CTextEdit()
        Me.edtDel = New TMS.GUI.Control.CTextEdit()
        Me.edtPol = New TMS.GUI.Control.CTextEdit()
        Me.edtOrderDate = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.edtWorkno = New DevExpress.XtraEditors.MemoEdit()
        CType(Me.edtList.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtBrand.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtF1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCustomer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDelCity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtPolCity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtPol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtOrderDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtOrderDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtWorkno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'edtList
        '
        Me.edtList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.edtList.EditValue = "1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "9" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4111111111111111111"
        Me.edtList.Location = New System.Drawing.Point(12, 42)
        Me.edtList.Name = "edtList"
        Me.edtList.Size = New System.Drawing.Size(183, 312)
        Me.edtList.TabIndex = 4
        Me.edtList.Tag = ""
        '
        'CConfirmButton1
        '
        Me.CConfirmButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CConfirmButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CConfirmButton1.Image = CType(resources.GetObject("CConfirmButton1.Image"), System.Drawing.Image)
        Me.CConfirmButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.CConfirmButton1.Location = New System.Drawing.Point(540, 362)
        Me.CConfirmButton1.Name = "CConfirmButton1"
        Me.CConfirmButton1.Size = New System.Drawing.Size(80, 30)
        Me.CConfirmButton1.TabIndex = 5
        Me.CConfirmButton1.Text = "确定(&O)"
        '
        'CCancelButton1
        '
        Me.CCancelButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CCancelButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCancelButton1.Image = CType(resources.GetObject("CCancelButton1.Image"), System.Drawing.Image)
        Me.CCancelButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.CCancelButton1.Location = New System.Drawing.Point(626, 362)
        Me.CCancelButton1.Name = "CCancelButton1"
        Me.CCancelButton1.Size = New System.Drawing.Size(80, 30)
        Me.CCancelButton1.TabIndex = 6
        Me.CCancelButton1.Text = "取消(&C)"
        '
        'btnClear
        '
        Me.btnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClear.Location = New System.Drawing.Point(12, 362)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(80, 30)
        Me.btnClear.TabIndex = 8
        Me.btnClear.Text = "清空"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(434, 95)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 21)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "装车地"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(434, 122)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 21)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "经销店/目的地"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(434, 149)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 21)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "起运地城市"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(434, 176)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 21)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "目的地城市"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(434, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 21)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "客户名称"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(434, 69)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 21)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "品牌"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(172, 21)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "车架号（回车换行分割）"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtBrand
        '
        Me.edtBrand.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtBrand.EnterMoveNextControl = True
        Me.edtBrand.Location = New System.Drawing.Point(540, 69)
        Me.edtBrand.Name = "edtBrand"
        Me.edtBrand.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtBrand.Properties.Appearance.Options.UseForeColor = True
        Me.edtBrand.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtBrand.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtBrand.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtBrand.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtBrand.Size = New System.Drawing.Size(120, 23)
        Me.edtBrand.TabIndex = 17
        Me.edtBrand.TypeCode = "TS_BRAND"
        '
        'edtF1
        '
        Me.edtF1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtF1.EnterMoveNextControl = True
        Me.edtF1.Location = New System.Drawing.Point(540, 204)
        Me.edtF1.Name = "edtF1"
        Me.edtF1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtF1.Properties.Appearance.Options.UseForeColor = True
        Me.edtF1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtF1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtF1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtF1.Size = New System.Drawing.Size(120, 23)
        Me.edtF1.TabIndex = 18
        '
        'F1
        '
        Me.F1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.F1.Location = New System.Drawing.Point(434, 204)
        Me.F1.Name = "F1"
        Me.F1.Size = New System.Drawing.Size(100, 21)
        Me.F1.TabIndex = 19
        Me.F1.Text = "车型"
        Me.F1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtCustomer
        '
        Me.edtCustomer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtCustomer.EnterMoveNextControl = True
        Me.edtCustomer.Location = New System.Drawing.Point(540, 42)
        Me.edtCustomer.Name = "edtCustomer"
        Me.edtCustomer.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtCustomer.Properties.Appearance.Options.UseForeColor = True
        Me.edtCustomer.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtCustomer.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtCustomer.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtCustomer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtCustomer.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.edtCustomer.Size = New System.Drawing.Size(120, 23)
        Me.edtCustomer.TabIndex = 24
        Me.edtCustomer.TypeCode = "TS_CUSTOMER"
        '
        'edtDelCity
        '
        Me.edtDelCity.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtDelCity.EnterMoveNextControl = True
        Me.edtDelCity.Location = New System.Drawing.Point(540, 177)
        Me.edtDelCity.Name = "edtDelCity"
        Me.edtDelCity.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtDelCity.Properties.Appearance.Options.UseForeColor = True
        Me.edtDelCity.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtDelCity.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtDelCity.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtDelCity.Size = New System.Drawing.Size(120, 23)
        Me.edtDelCity.TabIndex = 25
        '
        'edtPolCity
        '
        Me.edtPolCity.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtPolCity.EnterMoveNextControl = True
        Me.edtPolCity.Location = New System.Drawing.Point(540, 150)
        Me.edtPolCity.Name = "edtPolCity"
        Me.edtPolCity.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtPolCity.Properties.Appearance.Options.UseForeColor = True
        Me.edtPolCity.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtPolCity.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtPolCity.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtPolCity.Size = New System.Drawing.Size(120, 23)
        Me.edtPolCity.TabIndex = 26
        '
        'edtDel
        '
        Me.edtDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtDel.EnterMoveNextControl = True
        Me.edtDel.Location = New System.Drawing.Point(540, 123)
        Me.edtDel.Name = "edtDel"
        Me.edtDel.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtDel.Properties.Appearance.Options.UseForeColor = True
        Me.edtDel.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtDel.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtDel.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtDel.Size = New System.Drawing.Size(120, 23)
        Me.edtDel.TabIndex = 26
        '
        'edtPol
        '
        Me.edtPol.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtPol.EnterMoveNextControl = True
        Me.edtPol.Location = New System.Drawing.Point(540, 96)
        Me.edtPol.Name = "edtPol"
        Me.edtPol.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtPol.Properties.Appearance.Options.UseForeColor = True
        Me.edtPol.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtPol.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtPol.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtPol.Size = New System.Drawing.Size(120, 23)
        Me.edtPol.TabIndex = 26
        '
        'edtOrderDate
        '
        Me.edtOrderDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtOrderDate.EditValue = Nothing
        Me.edtOrderDate.EnterMoveNextControl = True
        Me.edtOrderDate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.edtOrderDate.Location = New System.Drawing.Point(540, 231)
        Me.edtOrderDate.Name = "edtOrderDate"
        Me.edtOrderDate.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtOrderDate.Properties.Appearance.Options.UseForeColor = True
        Me.edtOrderDate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtOrderDate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtOrderDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtOrderDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtOrderDate.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.edtOrderDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtOrderDate.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.edtOrderDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtOrderDate.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.edtOrderDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtOrderDate.Size = New System.Drawing.Size(120, 23)
        Me.edtOrderDate.TabIndex = 27
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(434, 231)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 21)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "客户下单日"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(216, 15)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(172, 21)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "客户运单号（回车换行分割）"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtWorkno
        '
        Me.edtWorkno.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.edtWorkno.EditValue = "1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "9" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4111111111111111111"
        Me.edtWorkno.Location = New System.Drawing.Point(216, 42)
        Me.edtWorkno.Name = "edtWorkno"
        Me.edtWorkno.Size = New System.Drawing.Size(183, 312)
        Me.edtWorkno.TabIndex = 29
        Me.edtWorkno.Tag = ""
        '
        'frmCopyVIN2
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(715, 402)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.edtWorkno)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.edtOrderDate)
        Me.Controls.Add(Me.edtPol)
        Me.Controls.Add(Me.edtDel)
        Me.Controls.Add(Me.edtPolCity)
        Me.Controls.Add(Me.edtDelCity)
        Me.Controls.Add(Me.edtCustomer)
        Me.Controls.Add(Me.F1)
        Me.Controls.Add(Me.edtF1)
        Me.Controls.Add(Me.edtBrand)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.CCancelButton1)
        Me.Controls.Add(Me.CConfirmButton1)
        Me.Controls.Add(Me.edtList)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.LookAndFeel.SkinName = "Lilian"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCopyVIN2"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "批量导入车架号信息"
        CType(Me.edtList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtBrand.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtF1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCustomer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDelCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtPolCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtPol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtOrderDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtOrderDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtWorkno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents edtList As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents CConfirmButton1 As TMS.GUI.Control.CConfirmButton
    Friend WithEvents CCancelButton1 As TMS.GUI.Control.CCancelButton
    Friend WithEvents btnClear As TMS.GUI.Control.CButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents edtBrand As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents edtF1 As TMS.GUI.Control.CTextEdit
    Friend WithEvents F1 As System.Windows.Forms.Label
    Friend WithEvents edtCustomer As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents edtDelCity As TMS.GUI.Control.CTextEdit
    Friend WithEvents edtPolCity As TMS.GUI.Control.CTextEdit
    Friend WithEvents edtDel As TMS.GUI.Control.CTextEdit
    Friend WithEvents edtPol As TMS.GUI.Control.CTextEdit
    Friend WithEvents edtOrderDate As TMS.GUI.Control.CDateEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents edtWorkno As DevExpress.XtraEditors.MemoEdit
End Class
