' Stand-in for the Guna.UI2.WinForms control library, which no registry here serves. Each control
' is the matching Windows Forms control with the members that the app's forms set or call; the
' look-only members are kept as plain values, and a fill colour is shown as the back colour.

''' <summary>Colours and sizes of one state (checked, disabled, focused, hover...) of a control.</summary>
Public Class ControlState
    Public Property BorderColor As Color
    Public Property BorderThickness As Integer
    Public Property CustomBorderColor As Color
    Public Property FillColor As Color
    Public Property FillColor2 As Color
    Public Property ForeColor As Color
    Public Property InnerColor As Color
    Public Property InnerOffset As Integer
    Public Property PlaceholderForeColor As Color
End Class

Public Class Guna2RadioButton
    Inherits RadioButton
    Public ReadOnly Property CheckedState As New ControlState
    Public ReadOnly Property UncheckedState As New ControlState
End Class

Public Class Guna2CheckBox
    Inherits CheckBox
End Class

Public Class Guna2HtmlLabel
    Inherits Label
End Class

Public Class Guna2TextBox
    Inherits TextBox
    Public Property BorderColor As Color
    Public Property BorderRadius As Integer
    Public Property PlaceholderText As String
    Public ReadOnly Property DisabledState As New ControlState
    Public ReadOnly Property FocusedState As New ControlState
    Public ReadOnly Property HoverState As New ControlState

    Public Property DefaultText As String
        Get
            Return Text
        End Get
        Set(value As String)
            Text = value
        End Set
    End Property
End Class

Public Class Guna2GradientButton
    Inherits Button
    Public Property Animated As Boolean
    Public Property BorderColor As Color
    Public Property BorderRadius As Integer
    Public Property CustomBorderColor As Color
    Public Property FillColor2 As Color
    Public Property FocusedColor As Color
    Public Property PressedColor As Color
    Public Shadows Property ImageAlign As HorizontalAlignment
    Public ReadOnly Property DisabledState As New ControlState

    Public Property FillColor As Color
        Get
            Return BackColor
        End Get
        Set(value As Color)
            BackColor = value
        End Set
    End Property
End Class

''' <summary>A button that closes its form; a disabled one does nothing.</summary>
Public Class Guna2ControlBox
    Inherits Guna2GradientButton

    Public Sub New()
        Text = "X"
    End Sub

    Protected Overrides Sub OnClick(e As EventArgs)
        If Not Enabled Then Return
        MyBase.OnClick(e)
        FindForm()?.Close()
    End Sub
End Class

''' <summary>Owner-drawn, as the forms set it, so it draws each item's text itself.</summary>
Public Class Guna2ComboBox
    Inherits ComboBox
    Public Property BorderColor As Color
    Public Property BorderRadius As Integer
    Public Property FocusedColor As Color
    Public ReadOnly Property FocusedState As New ControlState

    ''' <summary>The text box inside it can't be transparent, so a transparent colour is not passed on.</summary>
    Public Overrides Property BackColor As Color
        Get
            Return MyBase.BackColor
        End Get
        Set(value As Color)
            If value.A = 255 Then MyBase.BackColor = value
        End Set
    End Property

    Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
        e.DrawBackground()
        If e.Index >= 0 Then
            TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), Font, e.Bounds, e.ForeColor,
                                  TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
        End If
        e.DrawFocusRectangle()
        MyBase.OnDrawItem(e)
    End Sub
End Class

Public Class Guna2ShadowPanel
    Inherits Panel
    Public Property Radius As Integer
    Public Property ShadowColor As Color

    Public Property FillColor As Color
        Get
            Return BackColor
        End Get
        Set(value As Color)
            BackColor = value
        End Set
    End Property
End Class

Public Class Guna2WinProgressIndicator
    Inherits ProgressBar

    Public Sub Start()
        Style = ProgressBarStyle.Marquee
    End Sub

    Public Sub [Stop]()
        Style = ProgressBarStyle.Blocks
    End Sub
End Class

''' <summary>Style values of the grid's rows and headers.</summary>
Public Class GridStyle
    Public Property BackColor As Color
    Public Property BorderStyle As Object
    Public Property Font As Font
    Public Property ForeColor As Color
    Public Property HeaightSizeMode As DataGridViewColumnHeadersHeightSizeMode
    Public Property Height As Integer
    Public Property SelectionBackColor As Color
    Public Property SelectionForeColor As Color
End Class

Public Class GridTheme
    Public Property BackColor As Color
    Public Property GridColor As Color
    Public Property [ReadOnly] As Boolean
    Public ReadOnly Property AlternatingRowsStyle As New GridStyle
    Public ReadOnly Property HeaderStyle As New GridStyle
    Public ReadOnly Property RowsStyle As New GridStyle
End Class

Public Class Guna2DataGridView
    Inherits DataGridView
    Public ReadOnly Property ThemeStyle As New GridTheme
End Class
