' Stand-in for the DevComponents.DotNetBar control library: the ribbon, its tabs, panels and toolbar items.
' The ribbon shows its quick-toolbar items and one tab per RibbonTabItem in two strips above its panels.
Namespace DevComponents.DotNetBar
    Public Class BaseItem
        Inherits ToolStripButton

        Public Property Cursor As Cursor
        Public Property ImagePaddingHorizontal As Integer
    End Class

    Public Class LabelItem
        Inherits BaseItem

        Public Overrides ReadOnly Property CanSelect As Boolean
            Get
                Return False
            End Get
        End Property
    End Class

    Public Class Office2007StartButton
        Inherits BaseItem

        Public Property AutoExpandOnClick As Boolean
        Public Property CanCustomize As Boolean
        Public Property ColorTable As eButtonColor
        Public Property HotForeColor As Color
        Public Property HotTrackingStyle As eHotTrackingStyle
        Public Property HoverImage As Image
        Public Property ImageFixedSize As Size
        Public Property ImagePaddingVertical As Integer
        Public Property PressedImage As Image
        Public Property ShowSubItems As Boolean
    End Class

    Public Class RoundRectangleShapeDescriptor
        ''' <summary>
        ''' The corner size is ignored here; in the library this descriptor gives the tab a rounded
        ''' shape with corners of that size.
        ''' </summary>
        Public Sub New(ByVal cornerSize As Integer)
        End Sub
    End Class

    Public Class RibbonTabItem
        Inherits BaseItem

        Public Property ColorTable As eRibbonTabColor
        Public Property CommandParameter As String
        Public Property Panel As RibbonPanel
        Public Property Shape As RoundRectangleShapeDescriptor

        ' A click selects this tab: it alone is checked and only its panel shows.
        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            For Each tab As RibbonTabItem In Owner.Items.OfType(Of RibbonTabItem)()
                tab.Checked = tab Is Me
                If tab.Panel IsNot Nothing Then tab.Panel.Visible = tab.Checked
            Next
            MyBase.OnClick(e)
        End Sub
    End Class

    Public Class RibbonPanel
        Inherits Panel

        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
    End Class

    Public Class RibbonControl
        Inherits Control

        Private ReadOnly QuickToolbar As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}
        Private ReadOnly TabStrip As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}

        Public Sub New()
            Controls.Add(TabStrip)
            Controls.Add(QuickToolbar)
        End Sub

        Public ReadOnly Property Items As ToolStripItemCollection
            Get
                Return TabStrip.Items
            End Get
        End Property

        Public ReadOnly Property QuickToolbarItems As ToolStripItemCollection
            Get
                Return QuickToolbar.Items
            End Get
        End Property

        Public Property CaptionVisible As Boolean
        Public Property KeyTipsEnabled As Boolean
        Public Property KeyTipsFont As Font
        Public Property MdiSystemItemVisible As Boolean
        Public Property Office2007ColorTable As Rendering.eOffice2007ColorScheme
        Public Property Style As eDotNetBarStyle
        Public Property TabGroupHeight As Integer

        ' Panels fill what the two strips leave: docking goes in reverse z-order, so a panel goes to the front.
        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If TypeOf e.Control Is RibbonPanel Then e.Control.BringToFront()
        End Sub
    End Class
End Namespace
