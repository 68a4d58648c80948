''' <summary>
''' Helpers shared by the forms: a weekday label, rounding down to a power of ten, filling the month
''' and salesperson drop-downs, and splitting 100 among share boxes.
''' </summary>
Public Module MySharedFunctions
    ''' <summary>星期几，如 周一</summary>
    Public Function GetWeek(ByVal D As Date) As String
        ' DayOfWeek counts Sunday as 0, which indexes 日 at the start of the string.
        Return "周" & "日一二三四五六".Chars(D.DayOfWeek)
    End Function

    ''' <summary>向下取整到 10 的 n 次方的倍数，如 (2345, 2) 为 2300</summary>
    Public Function ConversionInt(ByVal Value As Double, ByVal n As Integer) As Double
        Dim Unit As Double = 10 ^ n
        ' Flooring goes downward for negative values too, so (-2345, 2) gives -2400.
        Return Math.Floor(Value / Unit) * Unit
    End Function

    ''' <summary>月份（选中本月）与销售列表，如 TradingAP 加载时所做</summary>
    Public Sub LoadMonthAndSales(ByVal MonthCombox As ComboBox, ByVal SalesBox As ComboBox)
        MonthCombox.DataSource = New MonthData().List
        MonthCombox.DisplayMember = "Text"
        MonthCombox.ValueMember = "Key"
        ' The last item is the current month, because MonthData lists months oldest first.
        If MonthCombox.Items.Count > 0 Then MonthCombox.SelectedIndex = MonthCombox.Items.Count - 1
        SalesBox.DataSource = New ShowSalse().ListWithFee
        SalesBox.DisplayMember = "Text"
        ' The salesperson value is strkey; Settlement splits it on "|" and takes the first part as
        ' the agent ID.
        SalesBox.ValueMember = "strkey"
        If SalesBox.Items.Count > 0 Then SalesBox.SelectedIndex = 0
    End Sub

    ''' <summary>把 100 平均分给可用的分配比框，余数归第一个</summary>
    Public Sub SplitShares(ByVal Boxes() As TextBox)
        Dim Used As List(Of TextBox) = Boxes.Where(Function(b) b.Enabled).ToList()
        If Used.Count = 0 Then Exit Sub
        For Each b As TextBox In Used
            b.Text = 100 \ Used.Count
        Next
        ' With three enabled boxes each gets 33, and the first gets 100 - 66 = 34.
        Used(0).Text = 100 - (100 \ Used.Count) * (Used.Count - 1)
    End Sub
End Module
