' Stand-in for Aspose.Cells Style, Font, TextAlignmentType and BackgroundType; Workbook turns a Style into an NPOI cell style.
Namespace Aspose.Cells

    Public Enum TextAlignmentType
        General
        Center
    End Enum

    Public Enum BackgroundType
        None
        Solid
    End Enum

    Public Class Font
        ''' <summary>Size in points; 0 keeps the workbook's default font.</summary>
        Public Property Size As Integer
    End Class

    Public Class Style
        Public ReadOnly Property Font As New Font()
        Public Property HorizontalAlignment As TextAlignmentType
        Public Property VerticalAlignment As TextAlignmentType
        Public Property ForegroundColor As Color
        Public Property Pattern As BackgroundType
    End Class

End Namespace
