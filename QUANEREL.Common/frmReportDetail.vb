''' <summary>
''' Declares the frmReportDetail form class, which defines no members of its own in this file.
''' </summary>
Public Class frmReportDetail

End Class
