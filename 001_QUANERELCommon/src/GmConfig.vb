''' <summary>
''' Values run 0 to 33 with no gaps. An unassigned GmConfig is 0, 目的地价格匹配, and renumbering
''' changes what any integer cast to GmConfig means.
''' </summary>
Public Enum GmConfig
    目的地价格匹配 = 0
    高德地图api = 1
    百度地图AK = 2
    客户名称 = 3
    CREATE_GROUP_ID = 4
    GPS_ID = 5
    司机里程取值 = 6
    开启数据日志 = 7
    车牌号限制 = 8
    客户名称导入限制 = 9
    空车最大台数 = 10
    品牌导入限制 = 11
    里程允许倒置使用 = 12
    司机里程取值_起始地 = 13
    承运人录入限制 = 14
    城市区县模式 = 15
    百度地图里程 = 16
    百度地图API地址 = 17
    出车款ID = 18
    自动分板启用小时分钟 = 19
    质损金额合计校验 = 20
    车架号强制验重 = 21
    自营车结算前必须单证回收 = 22
    计划导入后自动计算 = 23
    保险不理赔部分百分比 = 24
    启用卡回单类型 = 25
    回单前在途日期必填 = 26
    散车订单费用导入结算单 = 27
    启用车辆载重检测 = 28
    订单导入前校验 = 29
    启用银行流水 = 30
    启用分段指令 = 31
    散车分段备注脚本 = 32
    公司主体必录 = 33
End Enum
