' Stand-in for DevComponents.AdvTree and DotNetBar's SuperTab and SuperGrid (see DotNetBar.vb).
Imports DevComponents.DotNetBar

Namespace DevComponents.AdvTree

    ''' <summary>
    ''' LineColor is only stored here, and the TreeView base draws its lines in its own colour. In
    ''' DotNetBar's AdvTree, the node connectors are drawn in this colour.
    ''' </summary>
    Public Class NodeConnector
        Inherits Component
        Public Property LineColor As Color
    End Class

    ''' <summary>A tree node; Expanded expands or collapses it.</summary>
    Public Class Node
        Inherits TreeNode
        Public Property Style As ElementStyle
        Public Property Tooltip As String
        Public Property Expanded As Boolean
            Get
                Return IsExpanded
            End Get
            Set(ByVal value As Boolean)
                If value Then Expand() Else Collapse()
            End Set
        End Property
    End Class

    Public Class AdvTree
        Inherits TreeView
        Implements ISupportInitialize
        Public Property BackgroundStyle As New ElementStyle
        Public Property DragDropEnabled As Boolean
        Public Property NodesConnector As NodeConnector

        ''' <summary>A right click selects the node, so that its context menu acts on it.</summary>
        Protected Overrides Sub OnNodeMouseClick(ByVal e As TreeNodeMouseClickEventArgs)
            If e.Button = MouseButtons.Right Then SelectedNode = e.Node
            MyBase.OnNodeMouseClick(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar

    Public Class SuperTabControlBox
        Inherits BaseItem
        Public ReadOnly Property CloseBox As New BaseItem
        Public ReadOnly Property MenuBox As New BaseItem
    End Class

    ''' <summary>Tabs: each SuperTabControlPanel is a page titled by its SuperTabItem.</summary>
    Public Class SuperTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Public ReadOnly Property ControlBox As New SuperTabControlBox
        ''' <summary>
        ''' Tabs is a plain list kept apart from TabPages, so adding a SuperTabItem to it shows no
        ''' tab here. In DotNetBar, the items in Tabs are the tabs that are shown.
        ''' </summary>
        Public ReadOnly Property Tabs As New SubItemsCollection
        Public Property ReorderTabsEnabled As Boolean
        Public Property SelectedTabFont As Font
        Public Property TabFont As Font
        Public Property TabStyle As eSuperTabStyle
        Public Property SelectedTabIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(ByVal value As Integer)
                If value < TabCount Then SelectedIndex = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SuperTabControlPanel
        Inherits TabPage
        Public Property TabItem As SuperTabItem
    End Class

    Public Class SuperTabItem
        Inherits BaseItem
        Private m_Control As Control
        Public Property GlobalItem As Boolean
        Public Property AttachedControl As Control
            Get
                Return m_Control
            End Get
            Set(ByVal value As Control)
                m_Control = value
                If value IsNot Nothing AndAlso Text IsNot Nothing Then value.Text = Text
            End Set
        End Property
        Public Shadows Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                MyBase.Text = value
                If m_Control IsNot Nothing Then m_Control.Text = value
            End Set
        End Property
    End Class

End Namespace

Namespace DevComponents.DotNetBar.SuperGrid

    Public Class SuperGridControl
        Inherits DataGridView
    End Class

End Namespace
