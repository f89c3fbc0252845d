<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCopyCar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCopyCar))
        Me.edtList = New DevExpress.XtraEditors.MemoEdit
        Me.CConfirmButton1 = New TMS.GUI.Control.CConfirmButton
        Me.CCancelButton1 = New TMS.GUI.Control.CCancelButton
        Me.btnClear = New TMS.GUI.Control.CButton
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.edtList.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'edtList
        '
        Me.edtList.EditValue = "1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "9" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4"
        Me.edtList.Location = New System.Drawing.Point(12, 43)
        Me.edtList.Name = "edtList"
        Me.edtList.Size = New System.Drawing.Size(253, 249)
        Me.edtList.TabIndex = 4
        Me.edtList.Tag = ""
        '
        'CConfirmButton1
        '
        Me.CConfirmButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CConfirmButton1.Image = CType(resources.GetObject("CConfirmButton1.Image"), System.Drawing.Image)
        Me.CConfirmButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.BeforeText
        Me.CConfirmButton1.Location = New System.Drawing.Point(98, 298)
        Me.CConfirmButton1.Name = "CConfirmButton1"
        Me.CConfirmButton1.Size = New System.Drawing.Size(80, 30)
        Me.CConfirmButton1.TabIndex = 5
        Me.CConfirmButton1.Text = "确定(&O)"
        '
        'CCancelButton1
        '
        Me.CCancelButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CCancelButton1.Image = CType(resources.GetObject("CCancelButton1.Image"), System.Drawing.Image)
        Me.CCancelButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.BeforeText
        Me.CCancelButton1.Location = New System.Drawing.Point(184, 298)
        Me.CCancelButton1.Name = "CCancelButton1"
        Me.CCancelButton1.Size = New System.Drawing.Size(80, 30)
        Me.CCancelButton1.TabIndex = 6
        Me.CCancelButton1.Text = "取消(&C)"
        '
        'btnClear
        '
        Me.btnClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClear.Location = New System.Drawing.Point(12, 298)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(80, 30)
        Me.btnClear.TabIndex = 8
        Me.btnClear.Text = "清空"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(54, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(167, 21)
        Me.Label1.TabIndex = 55
        Me.Label1.Text = "车架号（至少末尾5位）"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmCopyCar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(282, 345)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.CCancelButton1)
        Me.Controls.Add(Me.CConfirmButton1)
        Me.Controls.Add(Me.edtList)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCopyCar"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "导入"
        CType(Me.edtList.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents edtList As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents CConfirmButton1 As TMS.GUI.Control.CConfirmButton
    Friend WithEvents CCancelButton1 As TMS.GUI.Control.CCancelButton
    Friend WithEvents btnClear As TMS.GUI.Control.CButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
