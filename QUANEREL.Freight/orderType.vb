''' <summary>
''' Members have no explicit values, so they number 0 to 3 by declaration order.
''' </summary>
Public Enum orderType
    ' 1个指令1000任务无车次,1000个指令无任务无车次
    快捷发运

    空指令

    ''' <summary>
    ''' 1个指令20个任务生成1个甩挂任务
    ''' </summary>
    短驳单指令

    ''' <summary>
    ''' 1000个指令生成1000个任务1000车次
    ''' </summary>
    短驳批量
End Enum
