' Holds seven DataTables behind shared read/write properties, so every caller in the process sees
' the same instances. Nothing here loads, creates or copies a table, so each one is Nothing until
' some code assigns it through its setter.
Imports System.Data
Public Class CardDataTable
    ''' <summary>
    ''' Shared fields have one copy for the whole process, not one per CardDataTable instance.
    ''' </summary>
    Private Shared m_AgentList As DataTable  '代理信息
    Private Shared m_CardMaster As DataTable  '持卡人表
    Private Shared m_CardManage As DataTable  '卡片信息表
    Private Shared m_TradManage As DataTable  '交易帐表
    Private Shared m_TradRecord As DataTable  '交易记录表
    Private Shared m_Settlement As DataTable  '交易结算表
    Private Shared m_PosList As DataTable
    ''' <summary>
    ''' 代理信息
    ''' </summary>
    Public Shared Property AgentListTable() As DataTable
        Get
            Return m_AgentList
        End Get
        Set(ByVal value As DataTable)
            ' Setters only swap the reference, so code that already holds the previous table keeps
            ' using that table.
            m_AgentList = value
        End Set
    End Property
    ''' <summary>
    ''' 持卡人信息列表
    ''' </summary>
    Public Shared Property CardMasterTable() As DataTable
        Get
            Return m_CardMaster
        End Get
        Set(ByVal value As DataTable)
            m_CardMaster = value
        End Set
    End Property

    ''' <summary>
    ''' DAL_MasterCount.Count runs Compute on this table. It must be assigned, with 客户ID, cid and
    ''' 还款额度 columns, before that call.
    ''' </summary>
    Public Shared Property CardManageTable() As DataTable
        Get
            Return m_CardManage
        End Get
        Set(ByVal value As DataTable)
            m_CardManage = value
        End Set
    End Property
    ''' <summary>
    ''' 银行帐表
    ''' </summary>
    Public Shared Property TradManageTable() As DataTable
        Get
            Return m_TradManage
        End Get
        Set(ByVal value As DataTable)
            m_TradManage = value
        End Set
    End Property
    ''' <summary>
    ''' 银行交易记录
    ''' </summary>
    Public Shared Property TradRecordTable() As DataTable
        Get
            Return m_TradRecord
        End Get
        Set(ByVal value As DataTable)
            m_TradRecord = value
        End Set
    End Property
    ''' <summary>
    ''' 卡片结算表
    ''' </summary>
    Public Shared Property SettlementTable() As DataTable
        Get
            Return m_Settlement
        End Get
        Set(ByVal value As DataTable)
            m_Settlement = value
        End Set
    End Property
    Public Shared Property PosListTable() As DataTable
        Get
            Return m_PosList
        End Get
        Set(ByVal value As DataTable)
            m_PosList = value
        End Set
    End Property
End Class
