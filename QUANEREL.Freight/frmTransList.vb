' Declares a public class with no members of its own, importing TMS.GUI.Control.
Imports TMS.GUI.Control
Public Class frmTransList


End Class
