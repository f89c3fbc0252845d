' Stand-in for DevExpress WinForms: shared pieces.
Namespace DevExpress.Utils
End Namespace
