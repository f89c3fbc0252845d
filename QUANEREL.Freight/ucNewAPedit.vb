' Partial class for a designer-managed user control: it releases its component container on
' dispose, holds grid-column and button fields plus data fields, and reads the latest closing date
' into czDate. The constructor builds the designer layout, and both rate-result forms exist before
' it does.
Imports Newtonsoft.Json
Imports TMS.Model
Imports TMS.GUI.Control
Imports DevExpress.Data
Imports System.Web.Script.Serialization

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucNewAPedit
    Inherits TMS.GUI.Control.CUserControl

    'UserControl 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True; otherwise only the base
        ' class cleanup runs.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnGenAR As TMS.GUI.Control.CButton
    Friend WithEvents btnGenAP As TMS.GUI.Control.CButton
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents CButton2 As TMS.GUI.Control.CButton
    Friend WithEvents CButton1 As TMS.GUI.Control.CButton
    Friend WithEvents CButton3 As TMS.GUI.Control.CButton
    Friend WithEvents CButton4 As TMS.GUI.Control.CButton

    Dim ds As DataSet
    Public projectID As String
    Dim dtLevel As DataTable
    Dim dsCar As DataSet

    Private czDate As Date

    ''' <summary>czDate = the closing date GM_APPROVE.CZ_LAST_DATE (Date.MinValue when none is set).</summary>
    Private Sub getCZdate()
        Dim s As String = TMS.GUI.LogixConnector.UIProxy.GetSingleValBySQL("SELECT MAX(CZ_LAST_DATE) FROM GM_APPROVE")
        ' Any text IsDate rejects, such as an empty result when no date is set, leaves czDate at
        ' Date.MinValue, which no other date precedes.
        czDate = If(IsDate(s), CDate(s), Date.MinValue)
    End Sub

    Private dt As DataTable
    Private selPrice As String           '選線路或中轉的價錢
#Region "變量定義"
    ''' <summary>
    ''' Field initializers run inside New before InitializeComponent, so both result forms are
    ''' created with every instance of this control.
    ''' </summary>
    Private frmResAR As New frmUnitRateResultNew
    Private frmResAP As New frmUnitRateResultAp
#End Region

    ''' <summary>
    ''' WithEvents control fields stay Nothing until InitializeComponent assigns them, so they must
    ''' not be used before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
