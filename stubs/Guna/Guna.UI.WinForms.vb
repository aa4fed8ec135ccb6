' Stand-in for the Guna.UI.WinForms controls, which no registry here serves: only the members the
' forms' designer files use. Each control is its WinForms base with the colours the designers set.
Namespace Global.Guna.UI.WinForms

    Public Enum AdvenceButtonType
        NormalButton
        RadioButton
    End Enum

    Public Class GunaLabel
        Inherits Label
    End Class

    Public Class GunaPictureBox
        Inherits PictureBox

        Public Property BaseColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property
    End Class

    Public Class GunaButton
        Inherits Guna.UI2.WinForms.ImageButton

        ''' <summary>
        ''' Animated, the hover, focused and pressed colours and OnHoverImage are only stored here,
        ''' so this button never changes its look on hover or press, unlike the Guna button, which
        ''' switches to those colours and images as the pointer enters and presses it.
        ''' </summary>
        Public Property Animated As Boolean
        Public Property AnimationHoverSpeed As Single
        Public Property AnimationSpeed As Single
        Public Property BorderColor As Color
        Public Property FocusedColor As Color
        Public Property OnHoverBaseColor As Color
        Public Property OnHoverBorderColor As Color
        Public Property OnHoverForeColor As Color
        Public Property OnHoverImage As Image
        Public Property OnPressedColor As Color

        Public Property BaseColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property
    End Class

    ''' <summary>A button that, as a RadioButton, stays checked once clicked and unchecks the
    ''' RadioButton siblings in its container.</summary>
    Public Class GunaAdvenceButton
        Inherits GunaButton

        Private _checked As Boolean

        Public Sub New()
            TextAlign = ContentAlignment.MiddleLeft
        End Sub

        Public Property ButtonType As AdvenceButtonType
        Public Property CheckedBaseColor As Color
        Public Property CheckedBorderColor As Color
        Public Property CheckedForeColor As Color
        Public Property CheckedImage As Image
        Public Property CheckedLineColor As Color
        Public Property LineColor As Color
        Public Property LineLeft As Integer
        Public Property OnHoverLineColor As Color
        Public Property OnPressedDepth As Integer
        Public Property TextOffsetX As Integer

        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                _checked = value
                Invalidate()
            End Set
        End Property

        Public Overrides Property BackColor As Color
            Get
                Return If(_checked, CheckedBaseColor, MyBase.BackColor)
            End Get
            Set(value As Color)
                MyBase.BackColor = value
            End Set
        End Property

        Public Overrides Property ForeColor As Color
            Get
                Return If(_checked, CheckedForeColor, MyBase.ForeColor)
            End Get
            Set(value As Color)
                MyBase.ForeColor = value
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            If ButtonType = AdvenceButtonType.RadioButton Then
                If Parent IsNot Nothing Then
                    For Each sibling In Parent.Controls.OfType(Of GunaAdvenceButton)()
                        If sibling.ButtonType = AdvenceButtonType.RadioButton Then sibling.Checked = False
                    Next
                End If
                Checked = True
            End If
            MyBase.OnClick(e)
        End Sub
    End Class
End Namespace
