''' <summary>
''' Each colour has an explicit value from 0 to 5; changing one remaps existing integers.
''' </summary>
Public Enum arVinColor
    ''' <summary>
    ''' 蓝
    ''' </summary>
    blue = 0
    ''' <summary>
    ''' 橙
    ''' </summary>
    orange = 1
    ''' <summary>
    ''' 绿
    ''' </summary>
    green = 2
    ''' <summary>
    ''' 红
    ''' </summary>
    red = 3
    ''' <summary>
    ''' 紫
    ''' </summary>
    purple = 4
    ''' <summary>
    ''' 白
    ''' </summary>
    white = 5
End Enum
