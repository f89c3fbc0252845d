<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHuiDan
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
        Me.components = New System.ComponentModel.Container
        Me.edtDateHui = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.lblText = New System.Windows.Forms.Label
        Me.CConfirmButton1 = New TMS.GUI.Control.CConfirmButton
        Me.CCancelButton1 = New TMS.GUI.Control.CCancelButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.edtKDDate = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.Label3 = New System.Windows.Forms.Label
        Me.edtKDNo = New TMS.GUI.Control.CTextEdit
        Me.edtCreateby = New TMS.GUI.Control.CTextEdit
        Me.Label4 = New System.Windows.Forms.Label
        Me.edtVin = New TMS.GUI.Control.CMemoEdit
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblError = New System.Windows.Forms.Label
        Me.lblDate1 = New System.Windows.Forms.Label
        Me.edtStartDate = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.lblDate2 = New System.Windows.Forms.Label
        Me.edtFinishDate = New TMS.GUI.Control.CDateEdit(Me.components)
        Me.Label6 = New System.Windows.Forms.Label
        Me.edtWorkNo = New TMS.GUI.Control.CMemoEdit
        Me.Label1 = New System.Windows.Forms.Label
        Me.edtHuiType = New TMS.GUI.Control.CTextEdit
        Me.chkHuiTYpe = New System.Windows.Forms.CheckBox
        CType(Me.edtDateHui.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtDateHui.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtKDDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtKDDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtKDNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCreateby.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtVin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtStartDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtStartDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtFinishDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtFinishDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtWorkNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtHuiType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'edtDateHui
        '
        Me.edtDateHui.EditValue = Nothing
        Me.edtDateHui.EnterMoveNextControl = True
        Me.edtDateHui.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.edtDateHui.Location = New System.Drawing.Point(554, 59)
        Me.edtDateHui.Name = "edtDateHui"
        Me.edtDateHui.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtDateHui.Properties.Appearance.Options.UseForeColor = True
        Me.edtDateHui.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtDateHui.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtDateHui.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtDateHui.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtDateHui.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.edtDateHui.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtDateHui.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.edtDateHui.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtDateHui.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.edtDateHui.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtDateHui.Size = New System.Drawing.Size(157, 23)
        Me.edtDateHui.TabIndex = 0
        '
        'lblText
        '
        Me.lblText.AutoSize = True
        Me.lblText.Location = New System.Drawing.Point(454, 62)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(56, 17)
        Me.lblText.TabIndex = 1
        Me.lblText.Text = "回收日期"
        '
        'CConfirmButton1
        '
        Me.CConfirmButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CConfirmButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CConfirmButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CConfirmButton1.Appearance.Options.UseBackColor = True
        Me.CConfirmButton1.Appearance.Options.UseBorderColor = True
        Me.CConfirmButton1.Appearance.Options.UseForeColor = True
        Me.CConfirmButton1.ButtonColor = TMS.GUI.Control.buttonColor.Blue
        Me.CConfirmButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CConfirmButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CConfirmButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.CConfirmButton1.Location = New System.Drawing.Point(676, 462)
        Me.CConfirmButton1.Name = "CConfirmButton1"
        Me.CConfirmButton1.Size = New System.Drawing.Size(80, 30)
        Me.CConfirmButton1.TabIndex = 2
        Me.CConfirmButton1.Text = "确定(&O)"
        '
        'CCancelButton1
        '
        Me.CCancelButton1.Appearance.BackColor = System.Drawing.Color.White
        Me.CCancelButton1.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CCancelButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CCancelButton1.Appearance.Options.UseBackColor = True
        Me.CCancelButton1.Appearance.Options.UseBorderColor = True
        Me.CCancelButton1.Appearance.Options.UseForeColor = True
        Me.CCancelButton1.ButtonColor = TMS.GUI.Control.buttonColor.Gray
        Me.CCancelButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.CCancelButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCancelButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.CCancelButton1.Location = New System.Drawing.Point(774, 462)
        Me.CCancelButton1.Name = "CCancelButton1"
        Me.CCancelButton1.Size = New System.Drawing.Size(80, 30)
        Me.CCancelButton1.TabIndex = 3
        Me.CCancelButton1.Text = "取消(&C)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(454, 139)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 17)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "收件快递单号"
        '
        'edtKDDate
        '
        Me.edtKDDate.EditValue = Nothing
        Me.edtKDDate.EnterMoveNextControl = True
        Me.edtKDDate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.edtKDDate.Location = New System.Drawing.Point(554, 164)
        Me.edtKDDate.Name = "edtKDDate"
        Me.edtKDDate.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtKDDate.Properties.Appearance.Options.UseForeColor = True
        Me.edtKDDate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtKDDate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtKDDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtKDDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtKDDate.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.edtKDDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtKDDate.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.edtKDDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtKDDate.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.edtKDDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtKDDate.Size = New System.Drawing.Size(157, 23)
        Me.edtKDDate.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(454, 168)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 17)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "收件日期"
        '
        'edtKDNo
        '
        Me.edtKDNo.EnterMoveNextControl = True
        Me.edtKDNo.Location = New System.Drawing.Point(554, 135)
        Me.edtKDNo.Name = "edtKDNo"
        Me.edtKDNo.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtKDNo.Properties.Appearance.Options.UseForeColor = True
        Me.edtKDNo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtKDNo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtKDNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtKDNo.Size = New System.Drawing.Size(157, 23)
        Me.edtKDNo.TabIndex = 8
        '
        'edtCreateby
        '
        Me.edtCreateby.EnterMoveNextControl = True
        Me.edtCreateby.Location = New System.Drawing.Point(554, 193)
        Me.edtCreateby.Name = "edtCreateby"
        Me.edtCreateby.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtCreateby.Properties.Appearance.Options.UseForeColor = True
        Me.edtCreateby.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtCreateby.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtCreateby.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtCreateby.Properties.ReadOnly = True
        Me.edtCreateby.Size = New System.Drawing.Size(157, 23)
        Me.edtCreateby.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(454, 197)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 17)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "回单登记人"
        '
        'edtVin
        '
        Me.edtVin.Location = New System.Drawing.Point(27, 61)
        Me.edtVin.Name = "edtVin"
        Me.edtVin.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtVin.Properties.Appearance.Options.UseForeColor = True
        Me.edtVin.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtVin.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtVin.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtVin.Properties.ReadOnly = True
        Me.edtVin.Size = New System.Drawing.Size(183, 388)
        Me.edtVin.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(28, 31)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 17)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "车架号"
        '
        'lblError
        '
        Me.lblError.AutoSize = True
        Me.lblError.ForeColor = System.Drawing.Color.Red
        Me.lblError.Location = New System.Drawing.Point(454, 462)
        Me.lblError.Name = "lblError"
        Me.lblError.Size = New System.Drawing.Size(0, 17)
        Me.lblError.TabIndex = 16
        '
        'lblDate1
        '
        Me.lblDate1.AutoSize = True
        Me.lblDate1.Location = New System.Drawing.Point(454, 268)
        Me.lblDate1.Name = "lblDate1"
        Me.lblDate1.Size = New System.Drawing.Size(80, 17)
        Me.lblDate1.TabIndex = 22
        Me.lblDate1.Text = "实际出发时间"
        '
        'edtStartDate
        '
        Me.edtStartDate.EditValue = Nothing
        Me.edtStartDate.EnterMoveNextControl = True
        Me.edtStartDate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.edtStartDate.Location = New System.Drawing.Point(554, 264)
        Me.edtStartDate.Name = "edtStartDate"
        Me.edtStartDate.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtStartDate.Properties.Appearance.Options.UseForeColor = True
        Me.edtStartDate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtStartDate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtStartDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtStartDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtStartDate.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.edtStartDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtStartDate.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.edtStartDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtStartDate.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.edtStartDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtStartDate.Size = New System.Drawing.Size(210, 23)
        Me.edtStartDate.TabIndex = 21
        '
        'lblDate2
        '
        Me.lblDate2.AutoSize = True
        Me.lblDate2.Location = New System.Drawing.Point(454, 297)
        Me.lblDate2.Name = "lblDate2"
        Me.lblDate2.Size = New System.Drawing.Size(80, 17)
        Me.lblDate2.TabIndex = 24
        Me.lblDate2.Text = "实际到达时间"
        '
        'edtFinishDate
        '
        Me.edtFinishDate.EditValue = Nothing
        Me.edtFinishDate.EnterMoveNextControl = True
        Me.edtFinishDate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.edtFinishDate.Location = New System.Drawing.Point(554, 293)
        Me.edtFinishDate.Name = "edtFinishDate"
        Me.edtFinishDate.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtFinishDate.Properties.Appearance.Options.UseForeColor = True
        Me.edtFinishDate.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtFinishDate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtFinishDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtFinishDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtFinishDate.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.edtFinishDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtFinishDate.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.edtFinishDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.edtFinishDate.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.edtFinishDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edtFinishDate.Size = New System.Drawing.Size(210, 23)
        Me.edtFinishDate.TabIndex = 23
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(238, 30)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 17)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "运单号"
        '
        'edtWorkNo
        '
        Me.edtWorkNo.Location = New System.Drawing.Point(229, 61)
        Me.edtWorkNo.Name = "edtWorkNo"
        Me.edtWorkNo.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtWorkNo.Properties.Appearance.Options.UseForeColor = True
        Me.edtWorkNo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtWorkNo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtWorkNo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtWorkNo.Properties.ReadOnly = True
        Me.edtWorkNo.Size = New System.Drawing.Size(183, 388)
        Me.edtWorkNo.TabIndex = 26
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(454, 366)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 17)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "回单类型"
        '
        'edtHuiType
        '
        Me.edtHuiType.EnterMoveNextControl = True
        Me.edtHuiType.Location = New System.Drawing.Point(554, 363)
        Me.edtHuiType.Name = "edtHuiType"
        Me.edtHuiType.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtHuiType.Properties.Appearance.Options.UseForeColor = True
        Me.edtHuiType.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtHuiType.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtHuiType.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.edtHuiType.Size = New System.Drawing.Size(157, 23)
        Me.edtHuiType.TabIndex = 28
        '
        'chkHuiTYpe
        '
        Me.chkHuiTYpe.AutoSize = True
        Me.chkHuiTYpe.Location = New System.Drawing.Point(717, 365)
        Me.chkHuiTYpe.Name = "chkHuiTYpe"
        Me.chkHuiTYpe.Size = New System.Drawing.Size(51, 21)
        Me.chkHuiTYpe.TabIndex = 29
        Me.chkHuiTYpe.Text = "清空"
        Me.chkHuiTYpe.UseVisualStyleBackColor = True
        '
        'frmHuiDan
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.ClientSize = New System.Drawing.Size(900, 533)
        Me.Controls.Add(Me.chkHuiTYpe)
        Me.Controls.Add(Me.edtHuiType)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.edtWorkNo)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblDate2)
        Me.Controls.Add(Me.edtFinishDate)
        Me.Controls.Add(Me.lblDate1)
        Me.Controls.Add(Me.edtStartDate)
        Me.Controls.Add(Me.lblError)
        Me.Controls.Add(Me.edtVin)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.edtCreateby)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.edtKDNo)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.edtKDDate)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CCancelButton1)
        Me.Controls.Add(Me.CConfirmButton1)
        Me.Controls.Add(Me.lblText)
        Me.Controls.Add(Me.edtDateHui)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHuiDan"
        Me.Text = "单证回收"
        CType(Me.edtDateHui.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtDateHui.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtKDDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtKDDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtKDNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCreateby.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtVin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtStartDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtStartDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtFinishDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtFinishDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtWorkNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtHuiType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents edtDateHui As TMS.GUI.Control.CDateEdit
    Friend WithEvents lblText As System.Windows.Forms.Label
    Friend WithEvents CConfirmButton1 As TMS.GUI.Control.CConfirmButton
    Friend WithEvents CCancelButton1 As TMS.GUI.Control.CCancelButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents edtKDDate As TMS.GUI.Control.CDateEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents edtKDNo As TMS.GUI.Control.CTextEdit
    Friend WithEvents edtCreateby As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents edtVin As TMS.GUI.Control.CMemoEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblError As System.Windows.Forms.Label
    Friend WithEvents lblDate1 As System.Windows.Forms.Label
    Friend WithEvents edtStartDate As TMS.GUI.Control.CDateEdit
    Friend WithEvents lblDate2 As System.Windows.Forms.Label
    Friend WithEvents edtFinishDate As TMS.GUI.Control.CDateEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents edtWorkNo As TMS.GUI.Control.CMemoEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents edtHuiType As TMS.GUI.Control.CTextEdit
    Friend WithEvents chkHuiTYpe As System.Windows.Forms.CheckBox
End Class
