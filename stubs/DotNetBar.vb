' Stand-in for DevComponents.DotNetBar (a commercial library no registry serves): each type derives
' from the nearest Windows Forms class; style-only members are plain properties that do nothing.
Namespace DevComponents.DotNetBar

    Public Enum eCornerType
        [Default]
        Square
        Rounded
        Diagonal
    End Enum

    Public Enum eStyleBorderType
        None
        Solid
        Dash
        Dot
    End Enum

    Public Enum eBorderType
        None
        SingleLine
        Etched
        Raised
        Sunken
    End Enum

    Public Enum eDotNetBarStyle
        OfficeXP
        Office2003
        VS2005
        Office2007
        Office2010
        StyleManagerControlled
    End Enum

    Public Enum eColorSchemePart
        None
        BarBackground
        BarBackground2
        BarDockedBorder
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
    End Enum

    Public Enum eShortcut
        None
        F2
        AltDownArrow
    End Enum

    Public Enum eButtonColor
        [Default]
        BlueWithBackground
    End Enum

    Public Enum eStyleTextAlignment
        Near
        Center
        Far
    End Enum

    Public Enum eSuperTabStyle
        Office2007
        VisualStudio2008Document
    End Enum

    Public Enum eProgressItemType
        Standard
        Marquee
    End Enum

    Public Enum eDockSide
        None
        Left
        Right
        Top
        Bottom
        Document
    End Enum

    ''' <summary>Visual style of an element; every member only stores its value.</summary>
    Public Class ElementStyle
        Inherits Component
        Public Property [Class] As String
        Public Property CornerType As eCornerType
        Public Property CornerDiameter As Integer
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BorderTopColorSchemePart As eColorSchemePart
        Public Property BorderTop As eStyleBorderType
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderTopWidth As Integer
        Public Property BorderBottomWidth As Integer
        Public Property BorderLeftWidth As Integer
        Public Property BorderRightWidth As Integer
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextColor As Color
        Public Property TextColorSchemePart As eColorSchemePart
        Public Property Name As String
    End Class

    Public Class ItemStyleColor
        Public Property Color As Color
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    ''' <summary>Panel style: stores its values, draws nothing.</summary>
    Public Class ItemStyle
        Public Property Alignment As StringAlignment
        Public Property BackColor1 As New ItemStyleColor
        Public Property BackColor2 As New ItemStyleColor
        Public Property BorderColor As New ItemStyleColor
        Public Property ForeColor As New ItemStyleColor
        Public Property Border As eBorderType
        Public Property GradientAngle As Integer
    End Class

    Public Class OfficeForm
        Inherits Form
        ''' <summary>
        ''' EnableGlass is only stored, and the form keeps the standard Windows frame.
        ''' </summary>
        Public Property EnableGlass As Boolean
    End Class

    Public Class ButtonX
        Inherits Button
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
    End Class

    Public Class LabelX
        Inherits Label
        Public Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle
        Public Sub New()
            AutoSize = False
        End Sub
    End Class

    Public Class PanelEx
        Inherits Panel
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public Property Style As New ItemStyle
    End Class

    Public Class ExpandablePanel
        Inherits PanelEx
        Private m_Expanded As Boolean = True
        Private m_Height As Integer
        Public Property TitleText As String

        ''' <summary>
        ''' Only the title text and a border are drawn. There is no title bar button, and clicking
        ''' the title does not collapse the panel as it does in DotNetBar.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.DrawString(TitleText, Font, SystemBrushes.ControlText, 4, 5)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
        End Sub

        ''' <summary>A collapsed panel keeps only a title-high strip.</summary>
        Public Property Expanded As Boolean
            Get
                Return m_Expanded
            End Get
            Set(ByVal value As Boolean)
                If value = m_Expanded Then Return
                m_Expanded = value
                If value Then
                    Height = m_Height
                Else
                    m_Height = Height
                    ' The collapsed height is a fixed 26 pixels. DotNetBar's panel uses its title
                    ' bar's height, TitleHeight, instead.
                    Height = 26
                End If
            End Set
        End Property
    End Class

    ''' <summary>An item of a bar or menu; its subitems form a popup menu.</summary>
    Public Class BaseItem
        Inherits Component
        Public Property Name As String
        Public Property Text As String
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True
        Public Property Tag As Object
        Public ReadOnly Property SubItems As New SubItemsCollection
    End Class

    Public Class SubItemsCollection
        Inherits List(Of BaseItem)
        Public Shadows Sub AddRange(ByVal items As BaseItem())
            MyBase.AddRange(items)
        End Sub
    End Class

    Public Class ButtonItem
        Inherits BaseItem
        Public Property Image As Image
        ''' <summary>
        ''' AutoExpandOnClick is only stored. A click here opens no popup of SubItems, while
        ''' DotNetBar opens one when this is set.
        ''' </summary>
        Public Property AutoExpandOnClick As Boolean
        Public Property PopupFont As Font
        Public Event Click As EventHandler
        ''' <summary>Raises Click as a user's click on the item does.</summary>
        Public Sub RaiseClick()
            If Enabled Then RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>Holds popup items; SetContextMenuEx gives a control a context menu of an item's subitems.</summary>
    Public Class ContextMenuBar
        Inherits Control
        Implements ISupportInitialize
        Public ReadOnly Property Items As New SubItemsCollection
        Public Property AntiAlias As Boolean
        Public Property DockSide As eDockSide
        Public Property Stretch As Boolean
        Public Property Style As eDotNetBarStyle

        Public Sub New()
            Visible = False
        End Sub

        Public Sub SetContextMenuEx(ByVal control As Control, ByVal item As BaseItem)
            Dim menu As New ContextMenuStrip
            ' Built when it opens, so that subitems added after this call are shown too.
            AddHandler menu.Opening, Sub(sender, e)
                                         menu.Items.Clear()
                                         ' Only one level is built. A subitem's own SubItems do
                                         ' not become submenus, as they do in DotNetBar's popup.
                                         For Each subItem As BaseItem In item.SubItems
                                             If Not subItem.Visible Then Continue For
                                             Dim button As ButtonItem = TryCast(subItem, ButtonItem)
                                             Dim entry As New ToolStripMenuItem(subItem.Text)
                                             entry.Enabled = subItem.Enabled
                                             If button IsNot Nothing Then
                                                 entry.Image = button.Image
                                                 AddHandler entry.Click, Sub() button.RaiseClick()
                                             End If
                                             menu.Items.Add(entry)
                                         Next
                                         e.Cancel = menu.Items.Count = 0
                                     End Sub
            control.ContextMenuStrip = menu
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
