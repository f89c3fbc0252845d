''' <summary>
''' Declares the public class frmShopContact; this declaration adds no members.
''' </summary>
Public Class frmShopContact

End Class
