' Designer half of a dialog built on CBaseForm: it declares DevExpress and TMS input controls,
' frees the designer container on dispose, and loads a brand table when the form is constructed.
Imports TMS.GUI.LogixConnector
Imports TMS.GUI.Control

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmNewBis
    Inherits TMS.GUI.Control.CBaseForm

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The check skips the container when disposal comes from the finalizer or no container
            ' exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form still disposes even if freeing the container
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers in the partial class attach through Handles clauses.
    ''' </summary>
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents CComboBoxEdit4 As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents CComboBoxEdit3 As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents CButton2 As TMS.GUI.Control.CButton
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents edtCarModel As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents CTextEdit3 As TMS.GUI.Control.CTextEdit
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblRes As System.Windows.Forms.Label
    Friend WithEvents CComboBoxEdit1 As TMS.GUI.Control.CComboBoxEdit
    Friend WithEvents CComboBoxEdit2 As TMS.GUI.Control.CComboBoxEdit

    Dim ds As DataSet
    Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Runs on each construction, before InitializeComponent in New, so a failing query stops the
    ''' form opening; only the first returned table is kept.
    ''' </summary>
    Dim dtBrand As DataTable = UIProxy.GetDataSet("S_BRAND", " AND 1=1 ").Tables(0)

End Class
