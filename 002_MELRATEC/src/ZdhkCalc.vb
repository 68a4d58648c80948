''' <summary>
''' Derives a card's bill and repayment dates from day-of-month numbers offset from comDate, using
''' the same rule as TradInfo.Gets.
''' </summary>
Public Class ZdhkCalc

    Public Function Calc(ByVal comDate As Date, ByVal zd As Integer, ByVal hk As Integer) As ZdhkProperties
        Dim Data As New ZdhkProperties
        Data.zdDay = DateAdd(DateInterval.Day, zd - 1, comDate)
        If hk < zd Then
            Data.hkDay = DateAdd(DateInterval.Month, 1, DateAdd(DateInterval.Day, hk - 1, comDate))
        Else
            Data.hkDay = DateAdd(DateInterval.Day, hk - 1, comDate)
        End If
        ' The value is positive once hkDay has passed.
        Data.syDay = DateDiff(DateInterval.Day, Data.hkDay, Today)
        Return Data
    End Function
End Class
