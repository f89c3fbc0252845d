' Designer-declared half of a user control built on CUserControl: it holds the child controls
' (menu items, buttons, drop-down buttons, grid columns, a popup edit and a check edit) as
' WithEvents fields so handlers can bind to them. The constructor runs InitializeComponent, and
' Dispose releases the components container before the base class cleans up. Three data fields sit
' beside the controls: a DataSet, a DataView and a configuration flag read once per instance.
Imports TMS.GUI.Control

Imports QUANEREL.Common
Imports System.Web.Script.Serialization

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucCarManager
    Inherits TMS.GUI.Control.CUserControl

    ''' <summary>
    ''' Field initializers run before this body, so b_uploadHuidan is already read when
    ''' InitializeComponent is called.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on explicit disposal, not from a finalizer, and only if
        ' one was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base cleanup runs in both cases, after the container.
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents CDropDownButton1 As TMS.GUI.Control.CDropDownButton
    Friend WithEvents btnActArrive As TMS.GUI.Control.CButton
    Friend WithEvents btnActTrans As TMS.GUI.Control.CButton
    Friend WithEvents CDropDownButton2 As TMS.GUI.Control.CDropDownButton
    Friend WithEvents cm3 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents btnSendsms As TMS.GUI.Control.CButton
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents CSaveButton1 As TMS.GUI.Control.CSaveButton
    Friend WithEvents edtCustomer As TMS.GUI.Control.CPopupEdit
    Friend WithEvents chkGrid As TMS.GUI.Control.CCheckEdit
    Friend WithEvents CButton3 As TMS.GUI.Control.CButton
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn

    Dim ds As DataSet
    ''' <summary>
    ''' Read once when the control is constructed, so later config changes are not seen by this
    ''' instance.
    ''' </summary>
    Dim b_uploadHuidan As String = CommonHelper.GetGmConfig(GmConfig.b_uploadHuidan)
    Dim dv As DataView
End Class
