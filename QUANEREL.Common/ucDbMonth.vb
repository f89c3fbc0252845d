''' <summary>
''' Declares public class ucDbMonth; this body adds no members or behaviour.
''' </summary>
Public Class ucDbMonth

End Class
