' Holds the damage edit form's public state, its construction and its disposal, where Dispose
' frees the designer components before the base form cleans up.
Imports TMS.GUI.Control
Imports QUANEREL.Common
Imports QUANEREL.SqlServerDAL
Imports TMS.Model
Imports TMS.Base
Imports TMS.GUI.LogixConnector
Partial Public Class frmDamageEdit
    Inherits CBaseForm

    'Windows 窗体设计器所必需的

    Public DamageID As String = ""
    Public CanEdit As Boolean = True

    '报废所使用的保险文件夹
    Private baoxian_blp As String = ""
    Public hasSave As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing, and MyBase.Dispose still runs in every case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
