' Declares the data fields and designer-created controls of a DevExpress-based edit form that is
' split across partial class files. The constructor builds the controls through
' InitializeComponent, and Dispose releases the designer's component container before handing off
' to the base form.
Imports QUANEREL.Common
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmApEdit
    Inherits TMS.GUI.Control.CBaseForm

    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so string comparisons on it are valid before
    ''' anything assigns it.
    ''' </summary>
    Public taxID As String = ""
    Dim ds As System.Data.DataSet

    Public b_db As Boolean = False
    Public rows() As System.Data.DataRow
    Public dsRow As System.Data.DataSet
    ''' <summary>
    ''' Read from the GmConfig.SysAdmin setting once for each form instance, while field
    ''' initializers run and before the constructor body.
    ''' </summary>
    Dim b_owner As String = CommonHelper.GetGmConfig(GmConfig.SysAdmin)

    ''' <summary>
    ''' All field initializers, including the config read above, have already run by the time
    ''' InitializeComponent creates the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is released only on an explicit Dispose, not during
        ' finalization, and only when the container exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whether or not disposing is true, so the base form always gets its cleanup.
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the class bind to these controls.
    ''' </summary>
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CComboBoxEdit1 As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents grd2 As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents CButton3 As TMS.GUI.Control.CButton
    Friend WithEvents CButton4 As TMS.GUI.Control.CButton

End Class
