' Stand-in for the Guna.UI2.WinForms control library, which NuGet does not serve here. Each control derives from
' the nearest WinForms control and keeps only the members that the program's designers and code set or call.
' The look (rounded corners, gradients, shadows, animations) is not drawn: those values are only held.

Namespace Guna.UI2.WinForms.Enums
    Public Enum ControlBoxStyle
        Close
        Custom
    End Enum
    Public Enum FlipOrientation
        Horizontal
        Vertical
    End Enum
End Namespace

Namespace Guna.UI2.WinForms

    ''' <summary>Holds the values set on a control's HoverState, CheckedState, FocusedState and the like.</summary>
    Public Class State
        Public Property Parent As Control
        Public Property BorderColor As Color
        Public Property FillColor As Color
        Public Property FillColor2 As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property Image As Image
        Public Property ImageSize As Size
        Public Property ImageFlip As Enums.FlipOrientation
        Public Property ImageRotate As Single
        Public Property IconColor As Color
        Public Property InnerBorderColor As Color
        Public Property InnerColor As Color
        Public Property PlaceholderForeColor As Color
        Public Property SelectedForeColor As Color
    End Class

    ''' <summary>Holds the values set on a control's ShadowDecoration.</summary>
    Public Class ShadowDecoration
        Public Property Parent As Control
        Public Property BorderRadius As Integer
        Public Property Color As Color
        Public Property Depth As Integer
        Public Property Enabled As Boolean
        Public Property Shadow As Padding
    End Class

    Public Class Guna2Button
        Inherits Button
        Public ReadOnly Property CheckedState As New State
        Public ReadOnly Property CustomImages As New State
        Public ReadOnly Property HoverState As New State
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration
        ''' <summary>
        ''' Checked changes here only when code sets it, and a click leaves it alone. A Guna2Button
        ''' with its ButtonMode set to toggle flips it on each click.
        ''' </summary>
        Public Property Checked As Boolean
        Public Property Animated As Boolean
        Public Property AutoRoundedCorners As Boolean
        Public Property BorderColor As Color
        Public Property BorderRadius As Integer
        Public Property BorderThickness As Integer
        Public Property CustomBorderColor As Color
        Public Property PressedColor As Color
        Public Property UseTransparentBackground As Boolean
        ''' <summary>
        ''' FillColor here is BackColor itself, so whichever of the two is set last wins. In
        ''' Guna2Button they are separate, and BackColor is the colour around the rounded fill.
        ''' </summary>
        Public Property FillColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property
    End Class

    Public Class Guna2GradientButton
        Inherits Guna2Button
        Public Property FillColor2 As Color
    End Class

    ''' <summary>
    ''' A button that closes the form it sits on once its Click handlers have run. As a window's close box, it stays
    ''' above the controls beside it, which a larger font may scale over it.
    ''' </summary>
    Public Class Guna2ControlBox
        Inherits Guna2Button
        ''' <summary>
        ''' Every box here closes its form, whatever this holds. A Guna control box can instead
        ''' minimize or maximize the form, by its type.
        ''' </summary>
        Public Property ControlBoxStyle As Enums.ControlBoxStyle
        Public Property IconColor As Color
        Public Sub New()
            Text = "X"
        End Sub
        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            If Parent IsNot Nothing Then BringToFront()
        End Sub
        Protected Overrides Sub OnClick(e As EventArgs)
            Dim Owner As Form = FindForm()
            MyBase.OnClick(e)
            If Owner IsNot Nothing AndAlso Owner.Visible Then Owner.Close()
        End Sub
    End Class

    Public Class Guna2ImageButton
        Inherits Button
        Public ReadOnly Property CheckedState As New State
        Public ReadOnly Property HoverState As New State
        Public ReadOnly Property PressedState As New State
        Public Property ImageRotate As Single
        Public Property ImageSize As Size
        Public Property UseTransparentBackground As Boolean
    End Class

    Public Class Guna2TextBox
        Inherits TextBox
        Public ReadOnly Property DisabledState As New State
        Public ReadOnly Property FocusedState As New State
        Public ReadOnly Property HoverState As New State
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration
        Public Property Animated As Boolean
        Public Property BorderColor As Color
        Public Property BorderRadius As Integer
        Public Property PlaceholderForeColor As Color
        Public Property PlaceholderText As String
        ''' <summary>A transparent BackColor, the colour behind the rounded box, is not drawn.</summary>
        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                If value.A = 255 Then MyBase.BackColor = value
            End Set
        End Property
        Public Property DefaultText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property
        Public Property FillColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property
    End Class

    ''' <summary>A combo box that draws its own items, as the designers set DrawMode to OwnerDrawFixed.</summary>
    Public Class Guna2ComboBox
        Inherits ComboBox
        Public ReadOnly Property FocusedState As New State
        Public ReadOnly Property HoverState As New State
        Public ReadOnly Property ItemsAppearance As New State
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration
        Public Property Animated As Boolean
        Public Property BorderColor As Color
        Public Property BorderRadius As Integer
        Public Property FocusedColor As Color
        ''' <summary>A transparent BackColor, the colour behind the rounded box, is not drawn.</summary>
        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                If value.A = 255 Then MyBase.BackColor = value
            End Set
        End Property
        Public Property FillColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property
        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), Font, e.Bounds, ForeColor, TextFormatFlags.Left)
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    Public Class Guna2ToggleSwitch
        Inherits CheckBox
        Public ReadOnly Property CheckedState As New State
        Public ReadOnly Property UncheckedState As New State
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration
        Public Property Animated As Boolean
        Public Property UseTransparentBackground As Boolean
    End Class

    Public Class Guna2TrackBar
        Inherits TrackBar
        Public ReadOnly Property HoverState As New State
        Public Property FillColor As Color
        Public Property IndicateFocus As Boolean
        Public Property ThumbColor As Color
        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            Maximum = 100
        End Sub
    End Class

    ''' <summary>A label that shows its text with the HTML tags left out.</summary>
    Public Class Guna2HtmlLabel
        Inherits Label
        Public Property IsSelectionEnabled As Boolean
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = Regex.Replace(If(value, ""), "<[^>]*>", "")
            End Set
        End Property
        Public Property TextAlignment As ContentAlignment
            Get
                Return TextAlign
            End Get
            Set(value As ContentAlignment)
                TextAlign = value
            End Set
        End Property
    End Class

    Public Class Guna2HtmlToolTip
        Inherits ToolTip
        Public Property AllowLinksHandling As Boolean
        Public Property MaximumSize As Size
    End Class

    Public Class Guna2Panel
        Inherits Panel
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration
    End Class

    Public Class Guna2CustomGradientPanel
        Inherits Guna2Panel
        Public Property BorderColor As Color
        Public Property BorderRadius As Integer
        Public Property BorderThickness As Integer
        Public Property FillColor2 As Color
        Public Property FillColor3 As Color
        Public Property FillColor4 As Color
        Public Property FillColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property
    End Class

    Public Class Guna2Separator
        Inherits Control
        Public Property FillColor As Color
    End Class

    Public Class Guna2CirclePictureBox
        Inherits PictureBox
    End Class

    Public Class Guna2DataGridView
        Inherits DataGridView
    End Class

    Public Class Guna2DateTimePicker
        Inherits DateTimePicker
    End Class

    Public Class Guna2VScrollBar
        Inherits VScrollBar
    End Class

    ''' <summary>
    ''' An empty control here: dragging it does not resize the form, as a Guna2ResizeBox does.
    ''' </summary>
    Public Class Guna2ResizeBox
        Inherits Control
    End Class

    Public Class Guna2AnimateWindow
        Inherits Component
        Public Enum AnimateWindowType
            AW_BLEND
        End Enum
        Public Property AnimationType As AnimateWindowType
        Public Property Interval As Integer
        Public Sub New(Container As IContainer)
            Container.Add(Me)
        End Sub
    End Class

    ''' <summary>
    ''' Dragging TargetControl moves nothing here, while Guna2DragControl lets the user drag the
    ''' window by that control.
    ''' </summary>
    Public Class Guna2DragControl
        Inherits Component
        Public Property ContainerControl As ContainerControl
        Public Property TargetControl As Control
        Public Sub New(Container As IContainer)
            Container.Add(Me)
        End Sub
    End Class

    Public Class Guna2Elipse
        Inherits Component
        Public Property BorderRadius As Integer
        Public Property TargetControl As Control
        Public Sub New(Container As IContainer)
            Container.Add(Me)
        End Sub
    End Class

    Public Class Guna2NotificationPaint
        Inherits Component
    End Class

    Public Class Guna2Transition
        Inherits Component
    End Class

End Namespace
