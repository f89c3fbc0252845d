' Replacement for Aspose.Cells, handing on to NPOI.
Namespace Aspose.Cells
End Namespace
