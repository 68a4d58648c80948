''' <summary>卡片信息，由 CardInfo.Gets 填写</summary>
Public Class CardProperties
    ''' <summary>
    ''' CID is the row key that DAL updates select on.
    ''' </summary>
    Public Property CID As Integer
    ''' <summary>
    ''' CodeID is the code that the account and transaction tables use to tie rows to this card.
    ''' </summary>
    Public Property CodeID As String = String.Empty
    Public Property CardID As Long
    Public Property Bank As String = String.Empty
    Public Property Carded As Double
    Public Property hked As Double
    ''' <summary>
    ''' zdDay and hkDay are day-of-month numbers that ZdhkCalc turns into dates.
    ''' </summary>
    Public Property zdDay As Integer
    Public Property hkDay As Integer
    ''' <summary>
    ''' A yyyyMMdd number, shown as yyyy-MM.
    ''' </summary>
    Public Property yxDay As Integer
    Public Property MasterID As Integer
    Public Property MasterName As String = String.Empty
    Public Property AgentID As Integer
    Public Property AgentName As String = String.Empty
    Public Property yhje As Double
    ''' <summary>
    ''' TradingAP skips planning a card when this is below its threshold.
    ''' </summary>
    Public Property ApMoney As Double
    Public Property zdDate As Date
    Public Property hkDate As Date
    Public Property isOverdue As Boolean
End Class

''' <summary>卡片当月的交易汇总，由 TradInfo.Gets 填写</summary>
Public Class TradProperties
    Public Property CardID As Long
    Public Property MasterID As Integer
    Public Property MasterName As String = String.Empty
    Public Property AgentID As Integer
    Public Property AgentName As String = String.Empty
    Public Property AgentRate As Double
    ''' <summary>
    ''' ReturnCount is the amount due, AlreadyReturnCount is the amount repaid, and
    ''' ConsumerReturnCount is the amount swiped back; the card window shows their differences.
    ''' </summary>
    Public Property ReturnCount As Double
    Public Property AlreadyReturnCount As Double
    Public Property ConsumerReturnCount As Double
    Public Property ConsumerCost As Double
    Public Property zdDay As Date
    Public Property hkDay As Date
    Public Property BankName As String = String.Empty
    Public Property TradMark As String = String.Empty
    Public Property TradStatus As Boolean
    Public Property EffectiveDate As Integer
End Class

''' <summary>客户的卡片数量与还款额度合计</summary>
Public Class MasterProperties
    Public Property CardCount As Integer
    Public Property CardPriceCount As Double
End Class

''' <summary>帐单日、还款日与距还款日的天数</summary>
Public Class ZdhkProperties
    Public Property zdDay As Date
    Public Property hkDay As Date
    ''' <summary>
    ''' Positive means days past the repayment date; otherwise its negation is the days left.
    ''' </summary>
    Public Property syDay As Long
End Class
