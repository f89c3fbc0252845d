' Declares the designer-side part of a form built on CBaseForm: its DevExpress and WinForms
' controls, the container that owns designer components, and the data that the form's other
' partial code works with. Dispose releases that container before handing off to the base form.
' The Public data fields can also be reached by code outside the class.
Imports QUANEREL.Common.CUserInfo
Imports DevExpress.Utils
Imports System.Data.SqlClient
Imports QUANEREL.Common
Imports QUANEREL.Common.CDataSetFunc
Imports QUANEREL.Common.CGlobal
Imports QUANEREL.Common.CApp
Imports DevExpress.Data
Imports TMS.Base.CBaseFunc
Imports QUANEREL.Common.CDataAccess
Imports QUANEREL.Common.CConfig
Imports TMS.GUI.LogixConnector
Imports QUANEREL.Common.CPic
Imports TMS.GUI.Control.CGridViewFunc
Imports QUANEREL.Common.CSQLHelper


<System.Runtime.InteropServices.ComVisible(True)> _
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTransEditNew
    Inherits TMS.GUI.Control.CBaseForm

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose. When disposing is False, the call
        ' comes from finalization, where other managed objects must not be touched. The components
        ' field stays Nothing if the designer added none.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed in both cases, after this class's own cleanup.
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind to these controls through Handles clauses, and Friend keeps
    ''' them reachable from elsewhere in the assembly.
    ''' </summary>
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CTextEdit3 As TMS.GUI.Control.CTextEdit
    Friend WithEvents edtGROUP_NAME As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents edtTRANS_DATE As TMS.GUI.Control.CDateTimeEdit
    Friend WithEvents LinkLabel19 As System.Windows.Forms.LinkLabel
    Friend WithEvents CButton1 As TMS.GUI.Control.CButton
    Friend WithEvents CButton2 As TMS.GUI.Control.CButton
    Friend WithEvents CTextEdit1 As TMS.GUI.Control.CTextEdit
    Friend WithEvents CButton3 As TMS.GUI.Control.CButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel16 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents grdZhuan As TMS.GUI.Control.CGridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CButton4 As TMS.GUI.Control.CButton
    Friend WithEvents edtJobtype As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel

    ''' <summary>
    ''' These fields start as Nothing until other code assigns them; iRow starts at 0 and lastDate
    ''' at DateTime.MinValue.
    ''' </summary>
    Public ds As DataSet
    Public dsDel As DataSet
    Private dv As DataView
    Private dv2 As DataView
    Private dv3 As DataView
    Public iRow As Integer
    Dim dtWaixie As DataTable
    Dim readonly_ID As String
    Public lastDate As DateTime
End Class
