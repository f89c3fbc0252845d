''' <summary>
''' Numbers four vehicle sources, 0 to 3: the company's own fleet, then outsourced options.
''' </summary>
Public Enum selDriverType
    自营车队 = 0
    轿行天下外协车队 = 1
    外协车队 = 2
    其他外协车辆 = 3
End Enum
