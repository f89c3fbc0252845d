<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPayOil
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
        Me.components = New System.ComponentModel.Container()
        Me.grdData = New TMS.GUI.Control.CGridControl(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.CButton1 = New TMS.GUI.Control.CButton()
        Me.CCloseButton1 = New TMS.GUI.Control.CCloseButton()
        Me.CTextEdit1 = New TMS.GUI.Control.CTextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CTextEdit2 = New TMS.GUI.Control.CTextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CTextEdit3 = New TMS.GUI.Control.CTextEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CTextEdit4 = New TMS.GUI.Control.CTextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CTextEdit5 = New TMS.GUI.Control.CTextEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CTextEdit6 = New TMS.GUI.Control.CTextEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.edtCCk = New TMS.GUI.Control.CTextEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.edtYfyk = New TMS.GUI.Control.CTextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.edtQzOil = New TMS.GUI.Control.CTextEdit()
        Me.CButton2 = New TMS.GUI.Control.CButton()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.CButton3 = New TMS.GUI.Control.CButton()
        Me.CTextEdit10 = New TMS.GUI.Control.CTextEdit()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CTextEdit11 = New TMS.GUI.Control.CTextEdit()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CTextEdit12 = New TMS.GUI.Control.CTextEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CTextEdit13 = New TMS.GUI.Control.CTextEdit()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CTextEdit14 = New TMS.GUI.Control.CTextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.edtRemark = New TMS.GUI.Control.CTextEdit()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CTextEdit16 = New TMS.GUI.Control.CTextEdit()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CTextEdit18 = New TMS.GUI.Control.CTextEdit()
        Me.CSaveButton1 = New TMS.GUI.Control.CSaveButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.edtWjy = New TMS.GUI.Control.CTextEdit()
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtCCk.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtYfyk.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtQzOil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTextEdit18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edtWjy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdData
        '
        Me.grdData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdData.BizType = "标准版打油明细"
        Me.grdData.CanExport = True
        Me.grdData.CanF1Copy = False
        Me.grdData.CanPrint = False
        Me.grdData.Location = New System.Drawing.Point(12, 49)
        Me.grdData.MainView = Me.GridView1
        Me.grdData.Name = "grdData"
        Me.grdData.QuickUpdateView = False
        Me.grdData.RowStyleField = ""
        Me.grdData.ShowOdd = True
        Me.grdData.ShowRowNumber = False
        Me.grdData.Size = New System.Drawing.Size(1018, 204)
        Me.grdData.TabIndex = 0
        Me.grdData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView1.Appearance.FocusedRow.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.OddRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView1.Appearance.OddRow.Options.UseBackColor = True
        Me.GridView1.Appearance.Row.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.Row.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer), CType(CType(33, Byte), Integer))
        Me.GridView1.Appearance.Row.Options.UseFont = True
        Me.GridView1.Appearance.Row.Options.UseForeColor = True
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GridView1.GridControl = Me.grdData
        Me.GridView1.GroupRowHeight = 28
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsView.EnableAppearanceOddRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.RowHeight = 28
        '
        'CButton1
        '
        Me.CButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CButton1.Appearance.Options.UseBackColor = True
        Me.CButton1.Appearance.Options.UseBorderColor = True
        Me.CButton1.Appearance.Options.UseForeColor = True
        Me.CButton1.ButtonColor = TMS.GUI.Control.buttonColor.Blue
        Me.CButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.CButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton1.Location = New System.Drawing.Point(15, 17)
        Me.CButton1.Name = "CButton1"
        Me.CButton1.Size = New System.Drawing.Size(75, 23)
        Me.CButton1.TabIndex = 1
        Me.CButton1.Text = "刷新"
        '
        'CCloseButton1
        '
        Me.CCloseButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CCloseButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.CCloseButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.CCloseButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CCloseButton1.Appearance.Options.UseBackColor = True
        Me.CCloseButton1.Appearance.Options.UseBorderColor = True
        Me.CCloseButton1.Appearance.Options.UseForeColor = True
        Me.CCloseButton1.ButtonColor = TMS.GUI.Control.buttonColor.Black
        Me.CCloseButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.CCloseButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCloseButton1.Location = New System.Drawing.Point(935, 574)
        Me.CCloseButton1.Name = "CCloseButton1"
        Me.CCloseButton1.Size = New System.Drawing.Size(87, 33)
        Me.CCloseButton1.TabIndex = 3
        Me.CCloseButton1.Text = "关闭(&C)"
        '
        'CTextEdit1
        '
        Me.CTextEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CTextEdit1.EnterMoveNextControl = True
        Me.CTextEdit1.Location = New System.Drawing.Point(139, 268)
        Me.CTextEdit1.Name = "CTextEdit1"
        Me.CTextEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit1.Properties.ReadOnly = True
        Me.CTextEdit1.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit1.TabIndex = 4
        Me.CTextEdit1.Tag = "IFM_JOB_TRANS.TRANS_NO"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.Location = New System.Drawing.Point(28, 268)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "派车单号"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.Location = New System.Drawing.Point(28, 297)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "运输日期"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit2
        '
        Me.CTextEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CTextEdit2.EnterMoveNextControl = True
        Me.CTextEdit2.Location = New System.Drawing.Point(139, 297)
        Me.CTextEdit2.Name = "CTextEdit2"
        Me.CTextEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit2.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit2.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit2.Properties.ReadOnly = True
        Me.CTextEdit2.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit2.TabIndex = 6
        Me.CTextEdit2.Tag = "IFM_JOB_TRANS.TRANS_DATE"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.Location = New System.Drawing.Point(275, 297)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 23)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "车牌号"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit3
        '
        Me.CTextEdit3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CTextEdit3.EnterMoveNextControl = True
        Me.CTextEdit3.Location = New System.Drawing.Point(386, 297)
        Me.CTextEdit3.Name = "CTextEdit3"
        Me.CTextEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit3.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit3.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit3.Properties.ReadOnly = True
        Me.CTextEdit3.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit3.TabIndex = 10
        Me.CTextEdit3.Tag = "IFM_JOB_TRANS.TRUCK_NO"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.Location = New System.Drawing.Point(275, 268)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 23)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "司机"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit4
        '
        Me.CTextEdit4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CTextEdit4.EnterMoveNextControl = True
        Me.CTextEdit4.Location = New System.Drawing.Point(386, 268)
        Me.CTextEdit4.Name = "CTextEdit4"
        Me.CTextEdit4.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit4.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit4.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit4.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit4.Properties.ReadOnly = True
        Me.CTextEdit4.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit4.TabIndex = 8
        Me.CTextEdit4.Tag = "IFM_JOB_TRANS.DRIVER"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.Location = New System.Drawing.Point(773, 268)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 23)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "台数"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit5
        '
        Me.CTextEdit5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CTextEdit5.EnterMoveNextControl = True
        Me.CTextEdit5.Location = New System.Drawing.Point(884, 268)
        Me.CTextEdit5.Name = "CTextEdit5"
        Me.CTextEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit5.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit5.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit5.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit5.Properties.ReadOnly = True
        Me.CTextEdit5.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit5.TabIndex = 14
        Me.CTextEdit5.Tag = "IFM_JOB_TRANS.CAR_NUM"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.Location = New System.Drawing.Point(522, 268)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 23)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "承运单位"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit6
        '
        Me.CTextEdit6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CTextEdit6.EnterMoveNextControl = True
        Me.CTextEdit6.Location = New System.Drawing.Point(633, 268)
        Me.CTextEdit6.Name = "CTextEdit6"
        Me.CTextEdit6.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit6.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit6.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit6.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit6.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit6.Properties.ReadOnly = True
        Me.CTextEdit6.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit6.TabIndex = 12
        Me.CTextEdit6.Tag = "IFM_JOB_TRANS.GROUP_NAME"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.Location = New System.Drawing.Point(522, 420)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 23)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "预付现金"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtCCk
        '
        Me.edtCCk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.edtCCk.EnterMoveNextControl = True
        Me.edtCCk.Location = New System.Drawing.Point(633, 420)
        Me.edtCCk.Name = "edtCCk"
        Me.edtCCk.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtCCk.Properties.Appearance.Options.UseForeColor = True
        Me.edtCCk.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtCCk.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtCCk.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtCCk.Size = New System.Drawing.Size(120, 23)
        Me.edtCCk.TabIndex = 16
        Me.edtCCk.Tag = "IFM_JOB_TRANS.CCK"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.Location = New System.Drawing.Point(773, 420)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 23)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "预付油款"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtYfyk
        '
        Me.edtYfyk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.edtYfyk.EnterMoveNextControl = True
        Me.edtYfyk.Location = New System.Drawing.Point(884, 420)
        Me.edtYfyk.Name = "edtYfyk"
        Me.edtYfyk.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtYfyk.Properties.Appearance.Options.UseForeColor = True
        Me.edtYfyk.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtYfyk.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtYfyk.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtYfyk.Size = New System.Drawing.Size(120, 23)
        Me.edtYfyk.TabIndex = 18
        Me.edtYfyk.Tag = "IFM_JOB_TRANS.YFYK"
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.LineVisible = True
        Me.LabelControl1.Location = New System.Drawing.Point(31, 395)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(973, 19)
        Me.LabelControl1.TabIndex = 20
        Me.LabelControl1.Text = "油款"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.Location = New System.Drawing.Point(773, 449)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 23)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "撬装"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtQzOil
        '
        Me.edtQzOil.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.edtQzOil.EnterMoveNextControl = True
        Me.edtQzOil.Location = New System.Drawing.Point(884, 449)
        Me.edtQzOil.Name = "edtQzOil"
        Me.edtQzOil.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtQzOil.Properties.Appearance.Options.UseForeColor = True
        Me.edtQzOil.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtQzOil.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtQzOil.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtQzOil.Size = New System.Drawing.Size(120, 23)
        Me.edtQzOil.TabIndex = 21
        Me.edtQzOil.Tag = "IFM_JOB_TRANS.QZ_OIL"
        '
        'CButton2
        '
        Me.CButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CButton2.Appearance.BackColor = System.Drawing.Color.Gold
        Me.CButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.CButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton2.Appearance.Options.UseBackColor = True
        Me.CButton2.Appearance.Options.UseBorderColor = True
        Me.CButton2.Appearance.Options.UseForeColor = True
        Me.CButton2.ButtonColor = TMS.GUI.Control.buttonColor.Chartreuse
        Me.CButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.CButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton2.Location = New System.Drawing.Point(786, 574)
        Me.CButton2.Name = "CButton2"
        Me.CButton2.Size = New System.Drawing.Size(143, 33)
        Me.CButton2.TabIndex = 24
        Me.CButton2.Text = "打油打款"
        '
        'AlertControl1
        '
        Me.AlertControl1.FormDisplaySpeed = DevExpress.XtraBars.Alerter.AlertFormDisplaySpeed.Fast
        Me.AlertControl1.FormLocation = DevExpress.XtraBars.Alerter.AlertFormLocation.BottomRight
        Me.AlertControl1.FormShowingEffect = DevExpress.XtraBars.Alerter.AlertFormShowingEffect.FadeIn
        Me.AlertControl1.LookAndFeel.UseDefaultLookAndFeel = False
        '
        'CButton3
        '
        Me.CButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CButton3.Appearance.BackColor = System.Drawing.Color.White
        Me.CButton3.Appearance.BorderColor = System.Drawing.Color.Black
        Me.CButton3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.CButton3.Appearance.Options.UseBackColor = True
        Me.CButton3.Appearance.Options.UseBorderColor = True
        Me.CButton3.Appearance.Options.UseForeColor = True
        Me.CButton3.ButtonColor = TMS.GUI.Control.buttonColor.ByStyle
        Me.CButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.CButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CButton3.Location = New System.Drawing.Point(24, 584)
        Me.CButton3.Name = "CButton3"
        Me.CButton3.Size = New System.Drawing.Size(75, 23)
        Me.CButton3.TabIndex = 25
        Me.CButton3.Text = "取消打油"
        '
        'CTextEdit10
        '
        Me.CTextEdit10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CTextEdit10.EnterMoveNextControl = True
        Me.CTextEdit10.Location = New System.Drawing.Point(386, 357)
        Me.CTextEdit10.Name = "CTextEdit10"
        Me.CTextEdit10.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit10.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit10.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit10.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit10.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit10.Properties.ReadOnly = True
        Me.CTextEdit10.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit10.TabIndex = 10
        Me.CTextEdit10.Tag = "IFM_JOB_TRANS.METERS_K"
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label10.Location = New System.Drawing.Point(275, 357)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 23)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "空载里程"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit11
        '
        Me.CTextEdit11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CTextEdit11.EnterMoveNextControl = True
        Me.CTextEdit11.Location = New System.Drawing.Point(633, 357)
        Me.CTextEdit11.Name = "CTextEdit11"
        Me.CTextEdit11.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit11.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit11.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit11.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit11.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit11.Properties.ReadOnly = True
        Me.CTextEdit11.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit11.TabIndex = 14
        Me.CTextEdit11.Tag = "IFM_JOB_TRANS.METERS_KZ"
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label11.Location = New System.Drawing.Point(522, 357)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 23)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "总里程"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit12
        '
        Me.CTextEdit12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CTextEdit12.EnterMoveNextControl = True
        Me.CTextEdit12.Location = New System.Drawing.Point(139, 357)
        Me.CTextEdit12.Name = "CTextEdit12"
        Me.CTextEdit12.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit12.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit12.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit12.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit12.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit12.Properties.ReadOnly = True
        Me.CTextEdit12.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit12.TabIndex = 6
        Me.CTextEdit12.Tag = "IFM_JOB_TRANS.METERS_Z"
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label12.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label12.Location = New System.Drawing.Point(28, 357)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 23)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "重载里程"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl3.LineVisible = True
        Me.LabelControl3.Location = New System.Drawing.Point(31, 332)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(973, 19)
        Me.LabelControl3.TabIndex = 26
        Me.LabelControl3.Text = "核定里程"
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label13.Location = New System.Drawing.Point(275, 511)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 23)
        Me.Label13.TabIndex = 30
        Me.Label13.Text = "操作时间"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit13
        '
        Me.CTextEdit13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CTextEdit13.EnterMoveNextControl = True
        Me.CTextEdit13.Location = New System.Drawing.Point(386, 511)
        Me.CTextEdit13.Name = "CTextEdit13"
        Me.CTextEdit13.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit13.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit13.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit13.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit13.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit13.Properties.ReadOnly = True
        Me.CTextEdit13.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit13.TabIndex = 29
        Me.CTextEdit13.Tag = "IFM_JOB_TRANS.YK_PAY_DATE"
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label14.Location = New System.Drawing.Point(28, 511)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 23)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "操作人"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit14
        '
        Me.CTextEdit14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CTextEdit14.EnterMoveNextControl = True
        Me.CTextEdit14.Location = New System.Drawing.Point(139, 511)
        Me.CTextEdit14.Name = "CTextEdit14"
        Me.CTextEdit14.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit14.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit14.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit14.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit14.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit14.Properties.ReadOnly = True
        Me.CTextEdit14.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit14.TabIndex = 27
        Me.CTextEdit14.Tag = "IFM_JOB_TRANS.YK_PAY"
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl4.LineVisible = True
        Me.LabelControl4.Location = New System.Drawing.Point(31, 486)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(973, 19)
        Me.LabelControl4.TabIndex = 31
        Me.LabelControl4.Text = "操作记录"
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label15.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label15.Location = New System.Drawing.Point(522, 511)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 23)
        Me.Label15.TabIndex = 33
        Me.Label15.Text = "备注"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtRemark
        '
        Me.edtRemark.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.edtRemark.EnterMoveNextControl = True
        Me.edtRemark.Location = New System.Drawing.Point(633, 511)
        Me.edtRemark.Name = "edtRemark"
        Me.edtRemark.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtRemark.Properties.Appearance.Options.UseForeColor = True
        Me.edtRemark.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtRemark.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtRemark.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtRemark.Size = New System.Drawing.Size(367, 23)
        Me.edtRemark.TabIndex = 32
        Me.edtRemark.Tag = "IFM_JOB_TRANS.YZK_REMARK"
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label16.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label16.Location = New System.Drawing.Point(275, 420)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 23)
        Me.Label16.TabIndex = 35
        Me.Label16.Text = "预估油费"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit16
        '
        Me.CTextEdit16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CTextEdit16.EnterMoveNextControl = True
        Me.CTextEdit16.Location = New System.Drawing.Point(386, 420)
        Me.CTextEdit16.Name = "CTextEdit16"
        Me.CTextEdit16.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit16.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit16.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit16.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit16.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit16.Properties.ReadOnly = True
        Me.CTextEdit16.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit16.TabIndex = 34
        Me.CTextEdit16.Tag = "IFM_JOB_TRANS.OIL_CHARGE"
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label18.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label18.Location = New System.Drawing.Point(28, 420)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 23)
        Me.Label18.TabIndex = 39
        Me.Label18.Text = "油价单价"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CTextEdit18
        '
        Me.CTextEdit18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CTextEdit18.EnterMoveNextControl = True
        Me.CTextEdit18.Location = New System.Drawing.Point(139, 420)
        Me.CTextEdit18.Name = "CTextEdit18"
        Me.CTextEdit18.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.CTextEdit18.Properties.Appearance.Options.UseForeColor = True
        Me.CTextEdit18.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.CTextEdit18.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.CTextEdit18.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.CTextEdit18.Properties.ReadOnly = True
        Me.CTextEdit18.Size = New System.Drawing.Size(120, 23)
        Me.CTextEdit18.TabIndex = 38
        Me.CTextEdit18.Tag = "IFM_JOB_TRANS.OIL_RATE"
        '
        'CSaveButton1
        '
        Me.CSaveButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CSaveButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.CSaveButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(186, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.CSaveButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.CSaveButton1.Appearance.Options.UseBackColor = True
        Me.CSaveButton1.Appearance.Options.UseBorderColor = True
        Me.CSaveButton1.Appearance.Options.UseForeColor = True
        Me.CSaveButton1.ButtonColor = TMS.GUI.Control.buttonColor.Green
        Me.CSaveButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.CSaveButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CSaveButton1.Location = New System.Drawing.Point(676, 574)
        Me.CSaveButton1.Name = "CSaveButton1"
        Me.CSaveButton1.Size = New System.Drawing.Size(104, 33)
        Me.CSaveButton1.TabIndex = 40
        Me.CSaveButton1.Text = "保存(&S)"
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label17.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label17.Location = New System.Drawing.Point(522, 449)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 23)
        Me.Label17.TabIndex = 42
        Me.Label17.Text = "万金油"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'edtWjy
        '
        Me.edtWjy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.edtWjy.EnterMoveNextControl = True
        Me.edtWjy.Location = New System.Drawing.Point(633, 449)
        Me.edtWjy.Name = "edtWjy"
        Me.edtWjy.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.edtWjy.Properties.Appearance.Options.UseForeColor = True
        Me.edtWjy.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(122, Byte), Integer))
        Me.edtWjy.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.edtWjy.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.edtWjy.Size = New System.Drawing.Size(120, 23)
        Me.edtWjy.TabIndex = 41
        Me.edtWjy.Tag = "IFM_JOB_TRANS.WJY_OIL"
        '
        'frmPayOil
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Font = New System.Drawing.Font("微软雅黑", 9.0!)
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.ClientSize = New System.Drawing.Size(1042, 619)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.edtWjy)
        Me.Controls.Add(Me.CSaveButton1)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.CTextEdit18)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.CTextEdit16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.edtRemark)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.CTextEdit13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.CTextEdit14)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.CButton3)
        Me.Controls.Add(Me.CButton2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.edtQzOil)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.edtYfyk)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.edtCCk)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CTextEdit11)
        Me.Controls.Add(Me.CTextEdit5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.CTextEdit6)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CTextEdit10)
        Me.Controls.Add(Me.CTextEdit3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CTextEdit4)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CTextEdit12)
        Me.Controls.Add(Me.CTextEdit2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CTextEdit1)
        Me.Controls.Add(Me.CCloseButton1)
        Me.Controls.Add(Me.CButton1)
        Me.Controls.Add(Me.grdData)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPayOil"
        Me.Text = "打油打款"
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtCCk.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtYfyk.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtQzOil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTextEdit18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.edtWjy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grdData As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CButton1 As TMS.GUI.Control.CButton
    Friend WithEvents CCloseButton1 As TMS.GUI.Control.CCloseButton
    Friend WithEvents CTextEdit1 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit2 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit3 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit4 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit5 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit6 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents edtCCk As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents edtYfyk As TMS.GUI.Control.CTextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents edtQzOil As TMS.GUI.Control.CTextEdit
    Friend WithEvents CButton2 As TMS.GUI.Control.CButton
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents CButton3 As TMS.GUI.Control.CButton
    Friend WithEvents CTextEdit10 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit11 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit12 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit13 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit14 As TMS.GUI.Control.CTextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents edtRemark As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit16 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit18 As TMS.GUI.Control.CTextEdit
    Friend WithEvents CSaveButton1 As TMS.GUI.Control.CSaveButton
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents edtWjy As TMS.GUI.Control.CTextEdit
End Class
