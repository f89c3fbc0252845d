' Declares, as one part of a partial form class derived from CBaseForm, the grids, grid columns,
' in-place repository editors, buttons and docking controls of the form, plus public data fields
' and a private DataSet. Each control field is Friend WithEvents, so handlers in any part of this
' class can attach to it with a Handles clause, and assigning a new control to the field moves
' those handlers to it.
Imports System.Windows.Forms
Imports QUANEREL.Common
Imports TMS.GUI.Control
Imports TMS.Model
Imports DevExpress.XtraEditors.Repository
Imports TMS.Base

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDamageEdit
    Inherits TMS.GUI.Control.CBaseForm

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A GridColumn belongs to one GridView and shows one field of that view's data source; these
    ''' column fields stay Nothing until the form's setup code creates them.
    ''' </summary>
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item is an in-cell editor, not a standalone control: it appears only in grid
    ''' columns whose ColumnEdit refers to it, and one item can serve several columns.
    ''' </summary>
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CButton20 As TMS.GUI.Control.CButton
    Friend WithEvents CButton21 As TMS.GUI.Control.CButton
    ''' <summary>
    ''' DockManager1 owns the docking layout; DockPanel1 is a panel it manages, and
    ''' DockPanel1_Container is that panel's client area, where hosted controls such as a grid must
    ''' be placed.
    ''' </summary>
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    ''' <summary>
    ''' grdJS is the grid control and grvJS its GridView; columns and editors attach to the view,
    ''' while data binds to the grid.
    ''' </summary>
    Friend WithEvents grdJS As TMS.GUI.Control.CGridControl
    Friend WithEvents grvJS As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CButton23 As TMS.GUI.Control.CButton
    Friend WithEvents CButton22 As TMS.GUI.Control.CButton
    Friend WithEvents btnApprove As TMS.GUI.Control.CButton
    Friend WithEvents CButton24 As TMS.GUI.Control.CButton
    Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn46 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A combo box repository item offers a list of items inside a cell, and by default also lets
    ''' the user type a value.
    ''' </summary>
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents CButton28 As TMS.GUI.Control.CButton
    Friend WithEvents CButton27 As TMS.GUI.Control.CButton
    Friend WithEvents btnReject As TMS.GUI.Control.CButton
    ''' <summary>
    ''' grdApproved and grvApproved form a second grid and view pair, separate from grdJS.
    ''' </summary>
    Friend WithEvents grdApproved As TMS.GUI.Control.CGridControl
    Friend WithEvents grvApproved As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn47 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn48 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn49 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn50 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn51 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn52 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn53 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn54 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn55 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn56 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn57 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn58 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn59 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents btnBack As TMS.GUI.Control.CButton
    ''' <summary>
    ''' An AutoHideContainer holds dock panels collapsed against the form's bottom edge while they
    ''' are set to auto-hide.
    ''' </summary>
    Friend WithEvents hideContainerBottom As DevExpress.XtraBars.Docking.AutoHideContainer

    ''' <summary>
    ''' Public fields can be set or read by any code that holds the form; ds stays Nothing until
    ''' assigned.
    ''' </summary>
    Public ds As DataSet
    ''' <summary>
    ''' A DataRow is a reference, so edits made through dmgRow change the row in its owning
    ''' DataTable.
    ''' </summary>
    Public dmgRow As DataRow
    Public NewID As String

    '记录是否保存过，供 审批退回 作废重建 用，审批时会频繁打开关闭

    Private dsjs As DataSet

End Class
