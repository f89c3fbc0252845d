' Stand-in for the application server's NumberType: the kinds of document number UIProxy.GetNo hands out.
Namespace TMS.GUI.LogixConnector
    Public Enum NumberType
        TransNo
        JobNo
        CarInfo_Trans
        调度编号
        SANCHE
    End Enum
End Namespace
