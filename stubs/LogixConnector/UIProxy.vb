' Replacement for the application server's client proxy.
Namespace TMS.GUI.LogixConnector
End Namespace
