''' <summary>
''' Defines four order kinds with explicit integer values 0 through 3.
''' </summary>
Public Enum orderType
    快捷发运 = 0
    空指令 = 1
    短驳单指令 = 2
    短驳批量 = 3
End Enum
