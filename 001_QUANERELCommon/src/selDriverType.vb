''' <summary>
''' An unassigned selDriverType is 0, 自营车队, since enums start at zero. The other names on a value
''' are the names callers use for the same page of frmSelectDriver.
''' </summary>
Public Enum selDriverType
    自营车队 = 0
    sDriver = 0
    司机 = 0
    选择集团内船员 = 0
    自有车或本部驾驶员 = 0
    轿行天下外协车队 = 1
    sWX = 1
    外协司机 = 1
    选择辅助输入或者外协 = 1
    分公司或外协车 = 1
    外协车队 = 2
    sCom = 2
    外部车辆 = 2
    选择企业 = 2
    分公司或部门 = 2
    其他外协车辆 = 3
    sPartner = 3
    临时外协司机 = 3
    选择ERP管理单元 = 3
    公司外请或承包车辆 = 3
End Enum
