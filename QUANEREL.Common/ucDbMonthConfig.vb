' Declares the ucDbMonthConfig class, whose body here defines no members.
Imports TMS.GUI.Control
Imports TMS.Model
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Public Class ucDbMonthConfig
End Class
