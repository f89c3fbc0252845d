' Declares the frmMyModual form class, which defines no members of its own in this file.
Imports DevExpress.Data.Filtering

Public Class frmMyModual

End Class
