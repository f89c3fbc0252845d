' Declares the grid columns and data fields of a user control derived from CUserControl, builds
' its controls when constructed and releases its component container when disposed.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports TMS.GUI.Control
Imports TMS.GUI.LogixConnector
Imports QUANEREL.Common.TMSEnumeration
Imports QUANEREL.Common.CommonHelper
Imports QUANEREL.Common.TMSRoutines
Imports QUANEREL.Common
Imports TMS.Model
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports TMS.Base

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucContractDetail
    Inherits TMS.GUI.Control.CUserControl

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so that handlers using a Handles clause attach automatically when a
    ''' column instance is assigned.
    ''' </summary>
    Friend WithEvents BandedGridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BandedGridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BandedGridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BandedGridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BandedGridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents col5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BandedGridColumn18 As DevExpress.XtraGrid.Columns.GridColumn

    Dim ds As DataSet
    Private ID As String
    ''' <summary>
    ''' Read once per instance by a field initializer, which runs after the base constructor and
    ''' before InitializeComponent in the constructor body.
    ''' </summary>
    Private baiduAK As String = QUANEREL.Common.CommonHelper.GetGmConfig(GmConfig.BaiduAK)
    Private dsAtt As DataSet

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are disposed only when disposing is True, and the Nothing check covers a form
        ' whose designer created no container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path, so the base control always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
