Partial Class frmDamageEdit
    Inherits TMS.GUI.Control.CBaseForm

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'CTextEdit42
        '
        Me.CTextEdit42.Location = New System.Drawing.Point(215, 166)
        Me.CTextEdit42.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit42.Name = "CTextEdit42"
        Me.CTextEdit42.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit42.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit42.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit42.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit42.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CTextEdit42.Properties.Mask.EditMask = "d"
        Me.CTextEdit42.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.CTextEdit42.Properties.ReadOnly = True
        Me.CTextEdit42.Size = New System.Drawing.Size(141, 23)
        Me.CTextEdit42.TabIndex = 242
        Me.CTextEdit42.Tag = "IFM_DAMAGE.GET_DATE"
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(181, 167)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(31, 21)
        Me.Label62.TabIndex = 241
        Me.Label62.Text = "在"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CMemoEdit1
        '
        Me.CMemoEdit1.Location = New System.Drawing.Point(84, 14)
        Me.CMemoEdit1.Name = "CMemoEdit1"
        Me.CMemoEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CMemoEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CMemoEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CMemoEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CMemoEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CMemoEdit1.Properties.ReadOnly = True
        Me.CMemoEdit1.Size = New System.Drawing.Size(160, 132)
        Me.CMemoEdit1.TabIndex = 230
        Me.CMemoEdit1.Tag = "IFM_DAMAGE.IDEA"
        '
        'btnK6
        '
        Me.btnK6.Appearance.BackColor = System.Drawing.Color.White
        Me.btnK6.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnK6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnK6.Appearance.Options.UseBackColor = True
        Me.btnK6.Appearance.Options.UseBorderColor = True
        Me.btnK6.Appearance.Options.UseForeColor = True
        Me.btnK6.ButtonColor = TMS.GUI.Control.buttonColor.none
        Me.btnK6.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnK6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnK6.Location = New System.Drawing.Point(490, 127)
        Me.btnK6.Name = "btnK6"
        Me.btnK6.Size = New System.Drawing.Size(75, 23)
        Me.btnK6.TabIndex = 240
        Me.btnK6.Tag = "K6"
        Me.btnK6.Text = "签字"
        '
        'btnK5
        '
        Me.btnK5.Appearance.BackColor = System.Drawing.Color.White
        Me.btnK5.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnK5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnK5.Appearance.Options.UseBackColor = True
        Me.btnK5.Appearance.Options.UseBorderColor = True
        Me.btnK5.Appearance.Options.UseForeColor = True
        Me.btnK5.ButtonColor = TMS.GUI.Control.buttonColor.none
        Me.btnK5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnK5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnK5.Location = New System.Drawing.Point(490, 42)
        Me.btnK5.Name = "btnK5"
        Me.btnK5.Size = New System.Drawing.Size(75, 23)
        Me.btnK5.TabIndex = 240
        Me.btnK5.Tag = "K5"
        Me.btnK5.Text = "签字"
        '
        'btnK4
        '
        Me.btnK4.Appearance.BackColor = System.Drawing.Color.White
        Me.btnK4.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnK4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnK4.Appearance.Options.UseBackColor = True
        Me.btnK4.Appearance.Options.UseBorderColor = True
        Me.btnK4.Appearance.Options.UseForeColor = True
        Me.btnK4.ButtonColor = TMS.GUI.Control.buttonColor.none
        Me.btnK4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnK4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnK4.Location = New System.Drawing.Point(490, 98)
        Me.btnK4.Name = "btnK4"
        Me.btnK4.Size = New System.Drawing.Size(75, 23)
        Me.btnK4.TabIndex = 239
        Me.btnK4.Tag = "K4"
        Me.btnK4.Text = "签字"
        '
        'btnK3
        '
        Me.btnK3.Appearance.BackColor = System.Drawing.Color.White
        Me.btnK3.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnK3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnK3.Appearance.Options.UseBackColor = True
        Me.btnK3.Appearance.Options.UseBorderColor = True
        Me.btnK3.Appearance.Options.UseForeColor = True
        Me.btnK3.ButtonColor = TMS.GUI.Control.buttonColor.none
        Me.btnK3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnK3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnK3.Location = New System.Drawing.Point(490, 70)
        Me.btnK3.Name = "btnK3"
        Me.btnK3.Size = New System.Drawing.Size(75, 23)
        Me.btnK3.TabIndex = 238
        Me.btnK3.Tag = "K3"
        Me.btnK3.Text = "签字"
        '
        'CTextEdit36
        '
        Me.CTextEdit36.EnterMoveNextControl = True
        Me.CTextEdit36.Location = New System.Drawing.Point(325, 70)
        Me.CTextEdit36.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit36.Name = "CTextEdit36"
        Me.CTextEdit36.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit36.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit36.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit36.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit36.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CTextEdit36.Properties.ReadOnly = True
        Me.CTextEdit36.Size = New System.Drawing.Size(160, 23)
        Me.CTextEdit36.TabIndex = 236
        Me.CTextEdit36.Tag = "IFM_DAMAGE.K3"
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(248, 71)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(72, 21)
        Me.Label51.TabIndex = 237
        Me.Label51.Text = "业务主管"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit41
        '
        Me.CTextEdit41.EnterMoveNextControl = True
        Me.CTextEdit41.Location = New System.Drawing.Point(325, 127)
        Me.CTextEdit41.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit41.Name = "CTextEdit41"
        Me.CTextEdit41.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit41.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit41.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit41.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit41.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CTextEdit41.Properties.ReadOnly = True
        Me.CTextEdit41.Size = New System.Drawing.Size(160, 23)
        Me.CTextEdit41.TabIndex = 234
        Me.CTextEdit41.Tag = "IFM_DAMAGE.K6"
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(248, 128)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(72, 21)
        Me.Label61.TabIndex = 235
        Me.Label61.Text = "财务核销"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit35
        '
        Me.CTextEdit35.EnterMoveNextControl = True
        Me.CTextEdit35.Location = New System.Drawing.Point(325, 98)
        Me.CTextEdit35.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit35.Name = "CTextEdit35"
        Me.CTextEdit35.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit35.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit35.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit35.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit35.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CTextEdit35.Properties.ReadOnly = True
        Me.CTextEdit35.Size = New System.Drawing.Size(160, 23)
        Me.CTextEdit35.TabIndex = 234
        Me.CTextEdit35.Tag = "IFM_DAMAGE.K4"
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(248, 99)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(72, 21)
        Me.Label50.TabIndex = 235
        Me.Label50.Text = "总经理"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit33
        '
        Me.CTextEdit33.EnterMoveNextControl = True
        Me.CTextEdit33.Location = New System.Drawing.Point(325, 13)
        Me.CTextEdit33.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit33.Name = "CTextEdit33"
        Me.CTextEdit33.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit33.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit33.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit33.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit33.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CTextEdit33.Properties.ReadOnly = True
        Me.CTextEdit33.Size = New System.Drawing.Size(160, 23)
        Me.CTextEdit33.TabIndex = 234
        Me.CTextEdit33.Tag = "IFM_DAMAGE.K2"
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(248, 14)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(72, 21)
        Me.Label49.TabIndex = 235
        Me.Label49.Text = "安质主管"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnK2
        '
        Me.btnK2.Appearance.BackColor = System.Drawing.Color.White
        Me.btnK2.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnK2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnK2.Appearance.Options.UseBackColor = True
        Me.btnK2.Appearance.Options.UseBorderColor = True
        Me.btnK2.Appearance.Options.UseForeColor = True
        Me.btnK2.ButtonColor = TMS.GUI.Control.buttonColor.none
        Me.btnK2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnK2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnK2.Location = New System.Drawing.Point(490, 13)
        Me.btnK2.Name = "btnK2"
        Me.btnK2.Size = New System.Drawing.Size(75, 23)
        Me.btnK2.TabIndex = 233
        Me.btnK2.Tag = "K2"
        Me.btnK2.Text = "签字"
        '
        'CButton6
        '
        Me.CButton6.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CButton6.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(103, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(58, Byte), Integer))
        Me.CButton6.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton6.Appearance.Options.UseBackColor = True
        Me.CButton6.Appearance.Options.UseBorderColor = True
        Me.CButton6.Appearance.Options.UseForeColor = True
        Me.CButton6.ButtonColor = TMS.GUI.Control.buttonColor.green
        Me.CButton6.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton6.Location = New System.Drawing.Point(27, 96)
        Me.CButton6.Name = "CButton6"
        Me.CButton6.Size = New System.Drawing.Size(51, 44)
        Me.CButton6.TabIndex = 232
        Me.CButton6.Text = "发表" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "意见"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(24, 15)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(62, 21)
        Me.Label48.TabIndex = 231
        Me.Label48.Text = "会签意见"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CButton5
        '
        Me.CButton5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.CButton5.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.CButton5.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton5.Appearance.Options.UseBackColor = True
        Me.CButton5.Appearance.Options.UseBorderColor = True
        Me.CButton5.Appearance.Options.UseForeColor = True
        Me.CButton5.ButtonColor = TMS.GUI.Control.buttonColor.blackOne
        Me.CButton5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton5.Location = New System.Drawing.Point(488, 203)
        Me.CButton5.Name = "CButton5"
        Me.CButton5.Size = New System.Drawing.Size(75, 23)
        Me.CButton5.TabIndex = 229
        Me.CButton5.Text = "流转结束"
        '
        'CButton4
        '
        Me.CButton4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CButton4.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CButton4.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton4.Appearance.Options.UseBackColor = True
        Me.CButton4.Appearance.Options.UseBorderColor = True
        Me.CButton4.Appearance.Options.UseForeColor = True
        Me.CButton4.ButtonColor = TMS.GUI.Control.buttonColor.Blue
        Me.CButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton4.Location = New System.Drawing.Point(189, 203)
        Me.CButton4.Name = "CButton4"
        Me.CButton4.Size = New System.Drawing.Size(75, 23)
        Me.CButton4.TabIndex = 228
        Me.CButton4.Text = "发送"
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(361, 167)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(62, 21)
        Me.Label46.TabIndex = 227
        Me.Label46.Text = "提交给了"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit32
        '
        Me.CTextEdit32.EnterMoveNextControl = True
        Me.CTextEdit32.Location = New System.Drawing.Point(83, 166)
        Me.CTextEdit32.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit32.Name = "CTextEdit32"
        Me.CTextEdit32.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit32.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit32.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit32.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit32.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CTextEdit32.Properties.ReadOnly = True
        Me.CTextEdit32.Size = New System.Drawing.Size(93, 23)
        Me.CTextEdit32.TabIndex = 225
        Me.CTextEdit32.Tag = "IFM_DAMAGE.GET_FROM"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(47, 167)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(31, 21)
        Me.Label44.TabIndex = 226
        Me.Label44.Text = "由"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtNextUser
        '
        Me.edtNextUser.EnterMoveNextControl = True
        Me.edtNextUser.Location = New System.Drawing.Point(83, 204)
        Me.edtNextUser.Name = "edtNextUser"
        Me.edtNextUser.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtNextUser.Properties.Appearance.Options.UseForeColor = True
        Me.edtNextUser.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtNextUser.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtNextUser.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.edtNextUser.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.edtNextUser.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.edtNextUser.Size = New System.Drawing.Size(93, 23)
        Me.edtNextUser.TabIndex = 0
        Me.edtNextUser.Tag = ""
        Me.edtNextUser.TypeCode = "TS_USER"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.grdJZ)
        Me.XtraTabPage4.Controls.Add(Me.btnDelHX)
        Me.XtraTabPage4.Controls.Add(Me.btnAddHX)
        Me.XtraTabPage4.Controls.Add(Me.CTextEdit40)
        Me.XtraTabPage4.Controls.Add(Me.Label60)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(601, 245)
        Me.XtraTabPage4.Text = "财务回销"
        '
        'CTextEdit40
        '
        Me.CTextEdit40.EnterMoveNextControl = True
        Me.CTextEdit40.Location = New System.Drawing.Point(123, 185)
        Me.CTextEdit40.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit40.Name = "CTextEdit40"
        Me.CTextEdit40.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit40.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit40.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit40.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit40.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CTextEdit40.Properties.ReadOnly = True
        Me.CTextEdit40.Size = New System.Drawing.Size(160, 23)
        Me.CTextEdit40.TabIndex = 111
        Me.CTextEdit40.Tag = "IFM_DAMAGE.HUI_AMOUNT"
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(17, 186)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(77, 21)
        Me.Label60.TabIndex = 126
        Me.Label60.Text = "回销总额"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'XtraTabPage9
        '
        Me.XtraTabPage9.Controls.Add(Me.grdLog)
        Me.XtraTabPage9.Name = "XtraTabPage9"
        Me.XtraTabPage9.Size = New System.Drawing.Size(601, 245)
        Me.XtraTabPage9.Text = "操作日志"
        '
        'grdLog
        '
        Me.grdLog.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdLog.BizType = ""
        Me.grdLog.CanExport = True
        Me.grdLog.CanF1Copy = False
        Me.grdLog.CanPrint = False
        Me.grdLog.Location = New System.Drawing.Point(18, 18)
        Me.grdLog.MainView = Me.GridView4
        Me.grdLog.Name = "grdLog"
        Me.grdLog.QuickUpdateView = False
        Me.grdLog.RowStyleField = ""
        Me.grdLog.ShowOdd = True
        Me.grdLog.ShowRowNumber = False
        Me.grdLog.Size = New System.Drawing.Size(566, 209)
        Me.grdLog.TabIndex = 0
        Me.grdLog.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView4.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView4.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView4.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView4.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView4.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView4.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView4.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView4.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.GridView4.Appearance.Row.Options.UseFont = True
        Me.GridView4.Appearance.Row.Options.UseForeColor = True
        Me.GridView4.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView4.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn23, Me.GridColumn24, Me.GridColumn25})
        Me.GridView4.GridControl = Me.grdLog
        Me.GridView4.GroupRowHeight = 28
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsPrint.AutoWidth = False
        Me.GridView4.OptionsView.EnableAppearanceOddRow = True
        Me.GridView4.OptionsView.ShowGroupPanel = False
        Me.GridView4.RowHeight = 28
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "日期"
        Me.GridColumn23.FieldName = "LOG_DATE"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = True
        Me.GridColumn23.VisibleIndex = 0
        Me.GridColumn23.Width = 87
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "操作人"
        Me.GridColumn24.FieldName = "LOG_BY"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 1
        Me.GridColumn24.Width = 99
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "操作内容"
        Me.GridColumn25.FieldName = "LOG_DESC"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 2
        Me.GridColumn25.Width = 359
        '
        'AlertControl1
        '
        Me.AlertControl1.AllowHotTrack = False
        Me.AlertControl1.AppearanceText.Font = New System.Drawing.Font("微软雅黑", 10.5!)
        Me.AlertControl1.AppearanceText.Options.UseFont = True
        Me.AlertControl1.AutoFormDelay = 1500
        Me.AlertControl1.FormDisplaySpeed = DevExpress.XtraBars.Alerter.AlertFormDisplaySpeed.Slow
        Me.AlertControl1.FormLocation = DevExpress.XtraBars.Alerter.AlertFormLocation.BottomRight
        Me.AlertControl1.FormMaxCount = 3
        Me.AlertControl1.FormShowingEffect = DevExpress.XtraBars.Alerter.AlertFormShowingEffect.FadeIn
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label7.Location = New System.Drawing.Point(1198, 707)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 17)
        Me.Label7.TabIndex = 247
        Me.Label7.Text = "帮助？"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(17, 63)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(66, 17)
        Me.Label67.TabIndex = 251
        Me.Label67.Text = "1.接到报案"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(182, 63)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(126, 17)
        Me.Label71.TabIndex = 251
        Me.Label71.Text = "3.资料收集（已打款）"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(417, 63)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(66, 17)
        Me.Label77.TabIndex = 251
        Me.Label77.Text = "5.理赔回销"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(17, 90)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(66, 17)
        Me.Label70.TabIndex = 254
        Me.Label70.Text = "2.上报保险"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(199, 90)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(66, 17)
        Me.Label74.TabIndex = 254
        Me.Label74.Text = "4.资料邮寄"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(426, 90)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(42, 17)
        Me.Label82.TabIndex = 254
        Me.Label82.Text = "6.完结"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.CButton14)
        Me.GroupControl1.Controls.Add(Me.CButton15)
        Me.GroupControl1.Controls.Add(Me.CButton11)
        Me.GroupControl1.Controls.Add(Me.CButton13)
        Me.GroupControl1.Controls.Add(Me.CButton10)
        Me.GroupControl1.Controls.Add(Me.CButton9)
        Me.GroupControl1.Controls.Add(Me.Label8)
        Me.GroupControl1.Controls.Add(Me.CTextEdit17)
        Me.GroupControl1.Controls.Add(Me.CTextEdit16)
        Me.GroupControl1.Controls.Add(Me.CTextEdit15)
        Me.GroupControl1.Controls.Add(Me.CTextEdit13)
        Me.GroupControl1.Controls.Add(Me.CTextEdit9)
        Me.GroupControl1.Controls.Add(Me.CTextEdit8)
        Me.GroupControl1.Controls.Add(Me.edtCLJD)
        Me.GroupControl1.Controls.Add(Me.Label66)
        Me.GroupControl1.Controls.Add(Me.Label67)
        Me.GroupControl1.Controls.Add(Me.Label82)
        Me.GroupControl1.Controls.Add(Me.Label71)
        Me.GroupControl1.Controls.Add(Me.Label74)
        Me.GroupControl1.Controls.Add(Me.Label77)
        Me.GroupControl1.Controls.Add(Me.Label70)
        Me.GroupControl1.Location = New System.Drawing.Point(643, 575)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(603, 122)
        Me.GroupControl1.TabIndex = 255
        Me.GroupControl1.Text = "处理进度"
        '
        'CButton14
        '
        Me.CButton14.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CButton14.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CButton14.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton14.Appearance.Options.UseBackColor = True
        Me.CButton14.Appearance.Options.UseBorderColor = True
        Me.CButton14.Appearance.Options.UseForeColor = True
        Me.CButton14.ButtonColor = TMS.GUI.Control.buttonColor.originAndWhite
        Me.CButton14.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CButton14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton14.Location = New System.Drawing.Point(482, 87)
        Me.CButton14.Name = "CButton14"
        Me.CButton14.Size = New System.Drawing.Size(26, 23)
        Me.CButton14.TabIndex = 265
        Me.CButton14.Text = "✔"
        '
        'CButton15
        '
        Me.CButton15.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CButton15.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CButton15.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton15.Appearance.Options.UseBackColor = True
        Me.CButton15.Appearance.Options.UseBorderColor = True
        Me.CButton15.Appearance.Options.UseForeColor = True
        Me.CButton15.ButtonColor = TMS.GUI.Control.buttonColor.originAndWhite
        Me.CButton15.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CButton15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton15.Location = New System.Drawing.Point(482, 59)
        Me.CButton15.Name = "CButton15"
        Me.CButton15.Size = New System.Drawing.Size(26, 23)
        Me.CButton15.TabIndex = 264
        Me.CButton15.Text = "✔"
        '
        'CButton11
        '
        Me.CButton11.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CButton11.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CButton11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton11.Appearance.Options.UseBackColor = True
        Me.CButton11.Appearance.Options.UseBorderColor = True
        Me.CButton11.Appearance.Options.UseForeColor = True
        Me.CButton11.ButtonColor = TMS.GUI.Control.buttonColor.originAndWhite
        Me.CButton11.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CButton11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton11.Location = New System.Drawing.Point(300, 87)
        Me.CButton11.Name = "CButton11"
        Me.CButton11.Size = New System.Drawing.Size(26, 23)
        Me.CButton11.TabIndex = 263
        Me.CButton11.Text = "✔"
        '
        'CButton13
        '
        Me.CButton13.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CButton13.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CButton13.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton13.Appearance.Options.UseBackColor = True
        Me.CButton13.Appearance.Options.UseBorderColor = True
        Me.CButton13.Appearance.Options.UseForeColor = True
        Me.CButton13.ButtonColor = TMS.GUI.Control.buttonColor.originAndWhite
        Me.CButton13.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CButton13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton13.Location = New System.Drawing.Point(300, 59)
        Me.CButton13.Name = "CButton13"
        Me.CButton13.Size = New System.Drawing.Size(26, 23)
        Me.CButton13.TabIndex = 262
        Me.CButton13.Text = "✔"
        '
        'CButton10
        '
        Me.CButton10.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CButton10.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CButton10.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton10.Appearance.Options.UseBackColor = True
        Me.CButton10.Appearance.Options.UseBorderColor = True
        Me.CButton10.Appearance.Options.UseForeColor = True
        Me.CButton10.ButtonColor = TMS.GUI.Control.buttonColor.originAndWhite
        Me.CButton10.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CButton10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton10.Location = New System.Drawing.Point(85, 87)
        Me.CButton10.Name = "CButton10"
        Me.CButton10.Size = New System.Drawing.Size(26, 23)
        Me.CButton10.TabIndex = 247
        Me.CButton10.Text = "✔"
        '
        'CButton9
        '
        Me.CButton9.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CButton9.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.CButton9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton9.Appearance.Options.UseBackColor = True
        Me.CButton9.Appearance.Options.UseBorderColor = True
        Me.CButton9.Appearance.Options.UseForeColor = True
        Me.CButton9.ButtonColor = TMS.GUI.Control.buttonColor.originAndWhite
        Me.CButton9.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CButton9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton9.Location = New System.Drawing.Point(85, 59)
        Me.CButton9.Name = "CButton9"
        Me.CButton9.Size = New System.Drawing.Size(26, 23)
        Me.CButton9.TabIndex = 247
        Me.CButton9.Text = "✔"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(228, 35)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(354, 17)
        Me.Label8.TabIndex = 261
        Me.Label8.Text = "点击✔可变更当前状态,理赔回销需财务核销签字,再次点击可撤销"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit17
        '
        Me.CTextEdit17.EnterMoveNextControl = True
        Me.CTextEdit17.Location = New System.Drawing.Point(509, 87)
        Me.CTextEdit17.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit17.Name = "CTextEdit17"
        Me.CTextEdit17.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit17.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit17.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit17.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit17.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CTextEdit17.Properties.ReadOnly = True
        Me.CTextEdit17.Size = New System.Drawing.Size(90, 23)
        Me.CTextEdit17.TabIndex = 260
        Me.CTextEdit17.Tag = "IFM_DAMAGE.T6"
        '
        'CTextEdit16
        '
        Me.CTextEdit16.EnterMoveNextControl = True
        Me.CTextEdit16.Location = New System.Drawing.Point(509, 60)
        Me.CTextEdit16.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit16.Name = "CTextEdit16"
        Me.CTextEdit16.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit16.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit16.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit16.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit16.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CTextEdit16.Properties.ReadOnly = True
        Me.CTextEdit16.Size = New System.Drawing.Size(90, 23)
        Me.CTextEdit16.TabIndex = 259
        Me.CTextEdit16.Tag = "IFM_DAMAGE.T5"
        '
        'CTextEdit15
        '
        Me.CTextEdit15.EnterMoveNextControl = True
        Me.CTextEdit15.Location = New System.Drawing.Point(327, 87)
        Me.CTextEdit15.Margin = New System.Windows.Forms.Padding(2)
        Me.CTextEdit15.Name = "CTextEdit15"
    End Sub

End Class
