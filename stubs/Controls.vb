' Stand-in for DevComponents.DotNetBar.Controls (see DotNetBar.vb).
Imports DevComponents.DotNetBar

Namespace DevComponents.DotNetBar.Controls

    Public Class TextBoxX
        Inherits TextBox
        Public Property Border As New ElementStyle
        Public Property DisabledBackColor As Color
        Public Property PreventEnterBeep As Boolean
        ''' <summary>
        ''' The watermark settings are only stored, and nothing is drawn in an empty box.
        ''' DotNetBar's TextBoxX shows WatermarkText while the box is empty.
        ''' </summary>
        Public Property WatermarkText As String
        Public Property WatermarkFont As Font
        Public Property WatermarkImageAlignment As ContentAlignment
    End Class

    Public Class ComboBoxEx
        Inherits ComboBox
        Public Property Style As eDotNetBarStyle

        ''' <summary>
        ''' As Windows Forms does on .NET (Mono throws here): an item without the DisplayMember
        ''' property, such as a SelectedValue, gives its own text.
        ''' </summary>
        ''' <summary>Draws the items itself when the list is owner-drawn, as DotNetBar does.</summary>
        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
            End If
            MyBase.OnDrawItem(e)
        End Sub

        Public Shadows Function GetItemText(ByVal item As Object) As String
            If item IsNot Nothing AndAlso DisplayMember <> "" AndAlso TypeDescriptor.GetProperties(item).Find(DisplayMember, True) Is Nothing Then
                Return Convert.ToString(item)
            End If
            Return MyBase.GetItemText(item)
        End Function
    End Class

    ''' <summary>A titled group of controls.</summary>
    Public Class GroupPanel
        Inherits GroupBox
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public Property Style As New ElementStyle
        Public Property StyleMouseDown As New ElementStyle
        Public Property StyleMouseOver As New ElementStyle
    End Class

    Public Class ListViewEx
        Inherits ListView
        Public Property Border As New ElementStyle
        Public Property DisabledBackColor As Color
    End Class

    Public Class CheckBoxX
        Inherits CheckBox
        Public Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle
    End Class

    ''' <summary>An on/off switch: Value is its Checked state.</summary>
    Public Class SwitchButton
        Inherits CheckBox
        Public Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle
        Public Property OnText As String
        Public Property OffText As String
        ''' <summary>
        ''' The switch is drawn as a plain check box, so OnText and OffText are never shown.
        ''' DotNetBar's SwitchButton shows them on the switch.
        ''' </summary>
        Public Property Value As Boolean
            Get
                Return Checked
            End Get
            Set(ByVal value As Boolean)
                Checked = value
            End Set
        End Property
    End Class

    Public Class ProgressBarX
        Inherits ProgressBar
        Public Property BackgroundStyle As New ElementStyle
        Public Property ProgressType As eProgressItemType
        Public Shadows Property Style As eDotNetBarStyle
        ''' <summary>
        ''' TextVisible and ProgressType are only stored. The bar draws no text over itself and
        ''' never turns into a marquee, which DotNetBar's ProgressBarX can do.
        ''' </summary>
        Public Property TextVisible As Boolean
    End Class

    ''' <summary>A plain line drawn in its fore colour across the middle of its bounds.</summary>
    Public Class Line
        Inherits Control
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Using pen As New Pen(ForeColor)
                e.Graphics.DrawLine(pen, 0, Height \ 2, Width, Height \ 2)
            End Using
        End Sub
    End Class

    Public Class ReflectionImage
        Inherits PictureBox
        Public Property BackgroundStyle As New ElementStyle
    End Class

    Public Class DataGridViewX
        Inherits DataGridView
    End Class

    ''' <summary>A column that only shows its text.</summary>
    Public Class DataGridViewLabelXColumn
        Inherits DataGridViewTextBoxColumn
        Public Sub New()
            [ReadOnly] = True
        End Sub
    End Class

    Public Class DataGridViewComboBoxExColumn
        Inherits DataGridViewComboBoxColumn
        Public Property AutoCompleteMode As AutoCompleteMode
        Public Property AutoCompleteSource As AutoCompleteSource
        Public Property DropDownHeight As Integer
        Public Property IntegralHeight As Boolean
        Public Property ItemHeight As Integer
        Public Property ImeMode As ImeMode
        Public Property RightToLeft As RightToLeft
    End Class

    ''' <summary>A text column for dates; the cell holds the date as edited.</summary>
    Public Class DataGridViewDateTimeInputColumn
        Inherits DataGridViewTextBoxColumn
        ''' <summary>
        ''' None of these settings are applied. The cell is an ordinary text box that neither checks
        ''' nor formats dates, whereas DotNetBar's column edits through a date picker.
        ''' </summary>
        Public Property AllowEmptyState As Boolean
        Public Property BackgroundStyle As New ElementStyle
        Public Property CustomFormat As String
        Public Property Format As Editors.eDateTimePickerFormat
        Public Property InputHorizontalAlignment As Editors.eHorizontalAlignment
        Public Property MinDate As Date
        Public Property ShowUpDown As Boolean
        Public Property MonthCalendar As New Editors.DateTimeAdv.MonthCalendarItem
    End Class

End Namespace
