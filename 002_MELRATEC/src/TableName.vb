''' <summary>
''' 定义表格的常量
''' </summary>
Public Enum TableName
    ''' <summary>
    ''' 代理表名
    ''' </summary>
    AgentListTable = 0
    ''' <summary>
    ''' 卡片类型表名
    ''' </summary>
    CardMasterTable
    ''' <summary>
    ''' 卡片信息表名
    ''' </summary>
    CardManageTable
    ''' <summary>
    ''' 交易管理表名
    ''' </summary>
    TradManageTable
    ''' <summary>
    ''' 交易记录表
    ''' </summary>
    TradRecordTable
    ''' <summary>
    ''' 结算表
    ''' </summary>
    SettlementTable
    ''' <summary>
    ''' 商户列表
    ''' </summary>
    PosListTable
End Enum
