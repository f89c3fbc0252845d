' Holds the designer-managed side of the ucSan user control. It declares the control's child
' components as WithEvents fields: three grids with their views and columns, buttons, text and
' combo editors, link labels, a split container and a panel. It also declares public data fields
' that the rest of the class can share. The constructor calls InitializeComponent, and Dispose
' releases the component container before handing off to the base control.
Imports TMS.GUI.Control
Imports QUANEREL.Common.Utilili
Imports DevExpress.XtraBars
Imports QUANEREL.Common.Control
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraCharts
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json
Imports DevExpress.XtraGrid.Views.Grid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucSan
    Inherits TMS.GUI.Control.CUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the component container throws.
        Try
            ' The container is released only on an explicit Dispose (disposing True), not during
            ' finalization. The Nothing check covers the case where no container was ever
            ' assigned.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Lets CUserControl release its own resources after this class's components are gone.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in the class attach to these controls' events.
    ''' </summary>
    Friend WithEvents CSaveButton1 As TMS.GUI.Control.CSaveButton
    Friend WithEvents grdList As TMS.GUI.Control.CGridControl
    Friend WithEvents grvList As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CButton10 As TMS.GUI.Control.CButton
    Friend WithEvents CButton5 As TMS.GUI.Control.CButton
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents CTextEdit5 As TMS.GUI.Control.CTextEdit
    Friend WithEvents CButton6 As TMS.GUI.Control.CButton
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents grdPrice As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CButton7 As TMS.GUI.Control.CButton
    Friend WithEvents CComboBoxEdit1 As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents CButton11 As TMS.GUI.Control.CButton
    Friend WithEvents grdNum As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CTextEdit6 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents CButtonEdit1 As TMS.GUI.Control.CButtonEdit
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents btnCopy As TMS.GUI.Control.CButton
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    ''' <summary>
    ''' These public DataSet and DataTable fields have no initializer, so they stay Nothing until
    ''' other code assigns them.
    ''' </summary>
    Public ds As DataSet
    Public ds2 As DataSet
    Public dtDel As DataTable
    ''' <summary>
    ''' currID and groupBy start as empty strings rather than Nothing, unlike the data fields above.
    ''' </summary>
    Public currID As String = ""
    ''' <summary>
    ''' Defaults to 0 until assigned.
    ''' </summary>
    Public iRow As Integer
    Public groupBy As String = ""

    ''' <summary>
    ''' Only calls InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
