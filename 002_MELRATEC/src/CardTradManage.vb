''' <summary>一张卡片当月的交易</summary>
Public Class CardTradManage
    Dim CardID As Long

    Public Sub New(ByVal CardID As Long)
        Me.CardID = CardID
        Me.Text = NumberFilt.NumFilt(CardID, " ") & " 的交易"
    End Sub
End Class
