' Partial form class whose shown part holds a constructor, disposal of its component container,
' and fields for a search button, a grid with one view, columns and combo-box editors, an approval
' check box, and several data sets plus a group id.
Imports TMS.GUI.Control
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmGridSetting
    Inherits TMS.GUI.Control.CBaseForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned components are released only on an explicit dispose; the null check covers a form
        ' whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base cleanup runs on both paths, whether or not components existed.
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls' events.
    ''' </summary>
    Friend WithEvents CSearchButton8 As TMS.GUI.Control.CSearchButton
    Friend WithEvents grdReport As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView7 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemComboBox4 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn46 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkApprove As TMS.GUI.Control.CCheckEdit

    ''' <summary>
    ''' All six data sets start as Nothing until assigned.
    ''' </summary>
    Private ds, ds2, ds3, ds4, ds5, dsp As DataSet
    ''' <summary>
    ''' Read once per instance through CommonHelper, when field initializers run before the
    ''' constructor body.
    ''' </summary>
    Private cgid As String = CommonHelper.GetGmConfig(GmConfig.CREATE_GROUP_ID)


    Private dsAP As DataSet

    Private dsPlanSql As DataSet
    ''' <summary>
    ''' ArrayList is untyped, so items come back as Object and need casting.
    ''' </summary>
    Private carFieldList As ArrayList

    Private dsReport As DataSet
End Class
