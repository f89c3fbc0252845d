' Declares part of a form built on the base form: event-bound controls for three delivery text
' fields, customer labels and link labels, yesterday and tomorrow check boxes and a meters field,
' plus form-level state. The constructor builds the controls through InitializeComponent, and
' Dispose releases the designer component container before handing disposal to the base form.
#Region "Imports"

Imports TMS.GUI.Control
Imports TMS.Base
Imports TMS.Model
Imports TMS.GUI.LogixConnector
Imports QUANEREL.Common
Imports TMS.Service
Imports TMS.Core
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Web
Imports System.Data
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns

#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmEasyPlan
    Inherits TMS.GUI.Control.CBaseForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents edtDel1 As TMS.GUI.Control.CTextEdit
    Friend WithEvents edtDel2 As TMS.GUI.Control.CTextEdit
    Friend WithEvents edtDel3 As TMS.GUI.Control.CTextEdit
    Friend WithEvents lbCustomer3 As System.Windows.Forms.Label
    Friend WithEvents lkCustomer3 As System.Windows.Forms.LinkLabel
    Friend WithEvents lbCustomer2 As System.Windows.Forms.Label
    Friend WithEvents lkCustomer2 As System.Windows.Forms.LinkLabel
    Friend WithEvents lbCustomer1 As System.Windows.Forms.Label
    Friend WithEvents lkCustomer1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lkCustomer As System.Windows.Forms.LinkLabel
    Friend WithEvents lbCustomer As System.Windows.Forms.Label
    Friend WithEvents chkYesterday As TMS.GUI.Control.CCheckEdit
    Friend WithEvents chkTomorrow As TMS.GUI.Control.CCheckEdit
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents edtMetersK As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents CButton3 As TMS.GUI.Control.CButton

#Region "Variables"
    Private ds As DataSet
    ''' <summary>
    ''' Read from the configuration when each form instance is created, before the constructor body
    ''' runs InitializeComponent.
    ''' </summary>
    Private groupName As String = CommonHelper.GetGmConfig(GmConfig.GROUP_NAME)
    Public pol As String
    Public del As String
    Private APP_WAIXIE_ID As String = ""
    Private APP_USER_ID As String = ""
    ''' <summary>
    ''' The fragment starts with a space and "and", so it can be appended directly after an existing
    ''' condition without extra joining text.
    ''' </summary>
    Private slimitCustomer As String = " and customer = 1"

#End Region

    ''' <summary>
    ''' InitializeComponent must run here before any declared control is used, since the WithEvents
    ''' fields stay Nothing until then.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container can be Nothing, and is only released on an explicit dispose, not from
        ' finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in every case, so the base form's own cleanup happens whether or not the container
        ' existed.
        MyBase.Dispose(disposing)
    End Sub

End Class
