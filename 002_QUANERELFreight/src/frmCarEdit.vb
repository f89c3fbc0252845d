Imports TMS.GUI.Control
Imports DevExpress.XtraEditors
''' <summary>
''' Controls, layout and the CBaseForm base class come from the designer partial.
''' </summary>
Public Class frmCarEdit
End Class
