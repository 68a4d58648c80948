' Stand-in for DevComponents.Editors (see DotNetBar.vb).
Imports DevComponents.DotNetBar

Namespace DevComponents.Editors

    Public Enum eHorizontalAlignment
        Left
        Center
        Right
    End Enum

    Public Enum eDateTimePickerFormat
        [Long]
        [Short]
        Custom
    End Enum

    ''' <summary>An item of a ComboBoxEx; the list shows its Text.</summary>
    Public Class ComboItem
        Inherits Component
        Public Property Text As String
        Public Property Value As Object
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    Public Class InputButtonSettings
        Public Property Shortcut As eShortcut
        Public Property Visible As Boolean
    End Class

    ''' <summary>Numeric input whose Text is the number.</summary>
    Public Class IntegerInput
        Inherits NumericUpDown
        Public Property BackgroundStyle As New ElementStyle
        Public Property ButtonFreeText As New InputButtonSettings
        ''' <summary>
        ''' ShowUpDown is only stored. NumericUpDown always shows its arrows, while DotNetBar's
        ''' input shows spin buttons only when this is set.
        ''' </summary>
        Public Property ShowUpDown As Boolean
        Public Sub New()
            Minimum = Integer.MinValue
            Maximum = Integer.MaxValue
        End Sub
        Public Shadows Property Value As Integer
            Get
                ValidateEditText()
                Return CInt(MyBase.Value)
            End Get
            Set(ByVal value As Integer)
                MyBase.Value = value
            End Set
        End Property
    End Class

    ''' <summary>Numeric input with two decimals whose Text is the number.</summary>
    Public Class DoubleInput
        Inherits NumericUpDown
        Public Property BackgroundStyle As New ElementStyle
        Public Property ButtonFreeText As New InputButtonSettings
        Public Property ShowUpDown As Boolean
        Public Sub New()
            DecimalPlaces = 2
            Minimum = Decimal.MinValue
            Maximum = Decimal.MaxValue
        End Sub
        Public Shadows Property Value As Double
            Get
                ValidateEditText()
                Return CDbl(MyBase.Value)
            End Get
            Set(ByVal value As Double)
                MyBase.Value = CDec(value)
            End Set
        End Property
    End Class

End Namespace

Namespace DevComponents.Editors.DateTimeAdv

    ''' <summary>Calendar settings of a date input; members only store their values.</summary>
    Public Class MonthCalendarItem
        Public Property AnnuallyMarkedDates As Date()
        Public Property BackgroundStyle As New ElementStyle
        Public Property CalendarDimensions As Size
        Public Property ClearButtonVisible As Boolean
        Public Property CommandsBackgroundStyle As New ElementStyle
        Public Property DisplayMonth As Date
        Public Property FirstDayOfWeek As DayOfWeek
        Public Property MarkedDates As Date()
        Public Property MonthlyMarkedDates As Date()
        Public Property NavigationBackgroundStyle As New ElementStyle
        Public Property TodayButtonVisible As Boolean
        Public Property WeeklyMarkedDays As DayOfWeek()
    End Class

    Public Class DateTimeInput
        Inherits DateTimePicker
        Implements ISupportInitialize
        Public Property BackgroundStyle As New ElementStyle
        Public Property ButtonDropDown As New InputButtonSettings
        ''' <summary>
        ''' IsPopupCalendarOpen only stores a flag. Setting it to True opens no calendar here,
        ''' unlike DotNetBar, where it opens the popup.
        ''' </summary>
        Public Property IsPopupCalendarOpen As Boolean
        ''' <summary>
        ''' The MonthCalendar settings are never passed to the DateTimePicker, so marked dates and
        ''' the calendar buttons have no effect.
        ''' </summary>
        Public Property MonthCalendar As New MonthCalendarItem
        Public Property Style As eDotNetBarStyle

        ''' <summary>Shows the short date unless told otherwise.</summary>
        Public Sub New()
            Format = DateTimePickerFormat.Short
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
