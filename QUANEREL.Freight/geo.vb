''' <summary>
''' Value type: assignment copies all four fields, and unset strings stay Nothing.
''' </summary>
Public Structure geo
    ''' <summary>
    ''' 省
    ''' </summary>
    Dim province As String
    ''' <summary>
    ''' 市
    ''' </summary>
    Dim city As String
    ''' <summary>
    ''' 区
    ''' </summary>
    Dim district As String
    ''' <summary>
    ''' 级别
    ''' </summary>
    Dim level As String
End Structure
