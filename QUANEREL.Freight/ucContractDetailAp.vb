' A partial user control built on CUserControl that declares five text-edit and label pairs, two
' datasets, an ID string and a Baidu key read from configuration. The constructor runs the
' designer's InitializeComponent, and Dispose frees the components container before passing
' control to the base class.
Imports QUANEREL.Common
Imports TMS.Base
Imports TMS.GUI.Control
Imports TMS.GUI
Imports TMS.Model
Imports Aspose.Cells

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucContractDetailAp
    Inherits TMS.GUI.Control.CUserControl

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CTextEdit15 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit13 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit14 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit1 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CTextEdit2 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label

    Private ds As DataSet
    Private ID As String

    ''' <summary>
    ''' Runs once for each instance during construction, before the constructor body, so every
    ''' control reads this setting when it is created.
    ''' </summary>
    Dim baiduAK As String = CommonHelper.GetGmConfig(GmConfig.BaiduKey)

    Private dsAtt As DataSet

    Public Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on explicit disposal and only if it exists; the base call
        ' then runs in both cases.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
