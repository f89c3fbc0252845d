''' <summary>
''' Declares class frmCar with an empty body and no members.
''' </summary>
Public Class frmCar

End Class
