' Declares the frmTransEdit form's child controls, grid columns and combo box as WithEvents
' fields, so Handles clauses in the class can attach event handlers to them. It also holds
' form-level state (data sets, rows to add, a row index, a grid view reference and a date) and
' releases the component container when the form is disposed.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraEditors
Imports TMS.Model
Imports TMS.Base
Imports TMS.Base.SeaRegex
Imports TMS.GUI.Control
Imports System.Web
Imports System.Web.Script.Serialization
Imports DevExpress.XtraGrid.Views.Layout
Imports QUANEREL.Common
Imports TMS.GUI.LogixConnector
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraCharts

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<System.Runtime.InteropServices.ComVisible(True)> _
Partial Public Class frmTransEdit
    Inherits TMS.GUI.Control.CBaseForm

    ''' <summary>
    ''' Container for designer-created components; Dispose releases everything it holds.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lkCalc As System.Windows.Forms.LinkLabel
    Friend WithEvents CButton3 As TMS.GUI.Control.CButton
    Friend WithEvents CButton6 As TMS.GUI.Control.CButton
    Friend WithEvents btnGPS As TMS.GUI.Control.CButton
    Friend WithEvents grdCharge As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CButton7 As TMS.GUI.Control.CButton
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents edtJobtype As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel

    Dim ds As DataSet
    Public addRows As DataRow() '可能加入多行
    Dim dsZhuan As DataSet
    Public iRow As Integer
    Public grv As DevExpress.XtraGrid.Views.Grid.GridView
    Dim readonly_ID As String '分享者ID

    Public lastDate As DateTime

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Cleanup runs only on an explicit dispose (disposing is True), and only if the container
        ' was ever created, which avoids a null reference.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so CBaseForm's own cleanup happens whether or not a
        ' container existed.
        MyBase.Dispose(disposing)
    End Sub

End Class
