' Stand-in for the DevComponents.DotNetBar control library: its controls, each on the nearest Windows Forms control.
' Style settings (ElementStyle, colour tables, canvas colours) are accepted and not drawn.
Imports System.Text.RegularExpressions

Namespace DevComponents.DotNetBar
    Public Class ElementStyle
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderBottomWidth As Integer
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderLeftWidth As Integer
        Public Property BorderRight As eStyleBorderType
        Public Property BorderRightWidth As Integer
        Public Property BorderTop As eStyleBorderType
        Public Property BorderTopWidth As Integer
        Public Property [Class] As String
        Public Property CornerDiameter As Integer
        Public Property CornerType As eCornerType
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextColorSchemePart As eColorSchemePart
        Public Property TextLineAlignment As eStyleTextAlignment
    End Class

    Public Class ButtonX
        Inherits Button

        Public Property ColorTable As eButtonColor
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Controls
    Public Class TextBoxX
        Inherits TextBox

        Public ReadOnly Property Border As New ElementStyle
    End Class

    Public Class GroupPanel
        Inherits GroupBox

        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public ReadOnly Property Style As New ElementStyle
    End Class

    ' Shows its Text with the markup tags (<b>, <i>, <font ...>) taken out.
    Public Class ReflectionLabel
        Inherits Label

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            ' Only the text with its tags removed is drawn, and nothing is drawn under it; the
            ' library's ReflectionLabel draws the text together with a mirrored reflection below
            ' it.
            TextRenderer.DrawText(e.Graphics, Regex.Replace(Text, "<[^>]*>", ""), Font, ClientRectangle, ForeColor, TextFormatFlags.VerticalCenter)
        End Sub
    End Class

    ' An editable combo box; its owner-drawn items are drawn as plain text.
    Public Class ComboBoxEx
        Inherits ComboBox

        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.VerticalCenter)
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    Public Class ProgressBarX
        Inherits ProgressBar

        ''' <summary>
        ''' This property is only stored and no text is drawn on the bar, whereas the library's
        ''' ProgressBarX shows its value as text on the bar when TextVisible is True.
        ''' </summary>
        Public Property TextVisible As Boolean
    End Class

    ' A slider from 0 to 100; like the library's, it takes a transparent background.
    Public Class Slider
        Inherits TrackBar

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            Maximum = 100
            AutoSize = False
            TickStyle = TickStyle.None
        End Sub

        Public Property LabelPosition As eSliderLabelPosition
        Public Property LabelVisible As Boolean
        Public Property TrackMarker As Boolean

        Public Property SliderOrientation As eOrientation
            Get
                Return If(Orientation = Orientation.Vertical, eOrientation.Vertical, eOrientation.Horizontal)
            End Get
            Set(ByVal value As eOrientation)
                Orientation = If(value = eOrientation.Vertical, Orientation.Vertical, Orientation.Horizontal)
            End Set
        End Property
    End Class

    Public Class CheckBoxX
        Inherits CheckBox
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Ribbon
    Public Class RibbonClientPanel
        Inherits Panel

        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public ReadOnly Property Style As New ElementStyle
    End Class
End Namespace
