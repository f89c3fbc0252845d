' Declares one part of a form based on CBaseForm: its designer-managed controls, a few state
' fields, the constructor and a Dispose override. The controls include two grids with their views
' and columns, tab pages, labels, buttons, text and memo editors, a combo box, a link label and a
' check-box cell editor. The constructor calls InitializeComponent, so control setup happens
' during construction. Dispose frees the components container first and then hands off to the base
' form.
Imports QUANEREL.Common
Imports TMS.DB
Imports TMS.Base
Imports TMS.GUI.Control
Imports Newtonsoft.Json


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTaxEdit
    Inherits CBaseForm

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is False when Dispose is reached from finalization, where managed
        ' objects must not be touched; the Nothing check covers a form that never created a
        ' container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs whatever the flag is, so CBaseForm can still release its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach event handlers to these controls, and moves those
    ''' handlers when a field is assigned a new control.
    ''' </summary>
    Friend WithEvents CRefreshButton1 As TMS.GUI.Control.CRefreshButton
    Friend WithEvents grdHX As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents CMemoEdit1 As TMS.GUI.Control.CMemoEdit
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents CComboBoxEdit1 As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents CTextEdit10 As TMS.GUI.Control.CTextEdit
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents CButton2 As TMS.GUI.Control.CButton
    Friend WithEvents XtraTabPageDaoduan As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents CButton3 As TMS.GUI.Control.CButton
    Friend WithEvents CButton4 As TMS.GUI.Control.CButton
    Friend WithEvents grdDaoku As TMS.GUI.Control.CGridControl
    Friend WithEvents grvDaoku As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit

    Public taxID As String = ""

    Private ds As DataSet
    Public b_db As Boolean = False
    Public rows As DataRow()
    Public dsRow As DataSet

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Field initializers run right after the base constructor and before the rest of New, so
    ''' b_owner is read from the AddressName setting once per form instance; later config changes do
    ''' not reach an open form.
    ''' </summary>
    Private b_owner As String = QUANEREL.Common.CommonHelper.GetGmConfig(GmConfig.AddressName)
End Class
