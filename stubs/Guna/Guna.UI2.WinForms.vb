' Stand-in for the Guna.UI2.WinForms controls, which no registry here serves: only the members the
' forms' designer files use. Each control is its WinForms base showing the colours, fonts and images
' the designers set; the animation components keep their settings and animate nothing.
Namespace Global.Guna.UI2.WinForms

    Namespace Enums
        Public Enum TextTransform
            None
            UpperCase
        End Enum

        Public Enum TextBoxStyle
            Guna
            Material
        End Enum
    End Namespace

    ''' <summary>A state or appearance object of a control, as the designers set it.</summary>
    Public Class ControlState
        ''' <summary>
        ''' HoverState, CheckedState, FocusedState and CustomImages carry only Parent here, so no
        ''' state changes a control's look, unlike Guna2, where these states hold the colours and
        ''' images shown on hover, check or focus.
        ''' </summary>
        Public Property Parent As Control
    End Class

    Public Class ShadowDecoration
        Inherits ControlState
        ''' <summary>
        ''' Enabled and Shadow are only stored: no shadow is drawn around the control, unlike Guna2,
        ''' which paints one when Enabled is True.
        ''' </summary>
        Public Property Enabled As Boolean
        Public Property Shadow As Padding
    End Class

    Public Class ItemsAppearance
        Inherits ControlState
        Public Property BackColor As Color = Color.White
        Public Property Font As Font
    End Class

    ''' <summary>A flat button showing its Image at ImageSize, aligned as the designers set it.</summary>
    Public Class ImageButton
        Inherits Button

        Private _image As Image
        Private _imageSize As New Size(20, 20)
        Private _imageAlign As HorizontalAlignment

        Public Sub New()
            FlatStyle = FlatStyle.Flat
            FlatAppearance.BorderSize = 0
            TextImageRelation = TextImageRelation.ImageBeforeText
            ImageAlign = HorizontalAlignment.Left
        End Sub

        Protected Shared Function Aligned(value As HorizontalAlignment) As ContentAlignment
            Return {ContentAlignment.MiddleLeft, ContentAlignment.MiddleRight, ContentAlignment.MiddleCenter}(value)
        End Function

        Public Shadows Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                ImageSize = _imageSize
            End Set
        End Property

        Public Property ImageSize As Size
            Get
                Return _imageSize
            End Get
            Set(value As Size)
                _imageSize = value
                MyBase.Image = If(_image Is Nothing, Nothing, New Bitmap(_image, value))
            End Set
        End Property

        Public Shadows Property ImageAlign As HorizontalAlignment
            Get
                Return _imageAlign
            End Get
            Set(value As HorizontalAlignment)
                _imageAlign = value
                MyBase.ImageAlign = Aligned(value)
            End Set
        End Property
    End Class

    Public Class Guna2Button
        Inherits ImageButton

        Private _textAlign As HorizontalAlignment = HorizontalAlignment.Center

        Public Sub New()
            FillColor = Color.FromArgb(94, 148, 255)
            ForeColor = Color.White
            ImageAlign = HorizontalAlignment.Center
        End Sub

        Public ReadOnly Property CheckedState As New ControlState
        Public ReadOnly Property CustomImages As New ControlState
        Public ReadOnly Property HoverState As New ControlState
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration
        Public Property PressedDepth As Integer
        Public Property TextOffset As Point

        Public Property FillColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property

        Public Shadows Property TextAlign As HorizontalAlignment
            Get
                Return _textAlign
            End Get
            Set(value As HorizontalAlignment)
                _textAlign = value
                MyBase.TextAlign = Aligned(value)
            End Set
        End Property
    End Class

    ''' <summary>A drop-down list that draws its items and its selected item itself, in
    ''' ItemsAppearance's font and colours, with TextTransform applied.</summary>
    Public Class Guna2ComboBox
        Inherits ComboBox

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            DrawMode = DrawMode.OwnerDrawFixed
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub

        Public ReadOnly Property FocusedState As New ControlState
        Public ReadOnly Property HoverState As New ControlState
        Public ReadOnly Property ShadowDecoration As New ShadowDecoration
        Public ReadOnly Property ItemsAppearance As New ItemsAppearance
        Public Property Animated As Boolean
        ''' <summary>
        ''' BorderRadius is only stored, so the box keeps square corners, unlike Guna2, which rounds
        ''' them by this radius.
        ''' </summary>
        Public Property BorderRadius As Integer
        Public Property FocusedColor As Color
        Public Property Style As Enums.TextBoxStyle
        Public Property TextTransform As Enums.TextTransform

        ' Mono hands the back colour on to the inner text box, which refuses Transparent: the list
        ' is drawn in ItemsAppearance's colour, so Transparent is taken and not passed on.
        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                If value <> Color.Transparent Then MyBase.BackColor = value
            End Set
        End Property

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            If e.Index < 0 Then Return
            Dim selected = (e.State And DrawItemState.Selected) = DrawItemState.Selected
            Using back As New SolidBrush(If(selected, SystemColors.Highlight, ItemsAppearance.BackColor))
                e.Graphics.FillRectangle(back, e.Bounds)
            End Using
            Dim text = GetItemText(Items(e.Index))
            If TextTransform = Enums.TextTransform.UpperCase Then text = text.ToUpper()
            TextRenderer.DrawText(e.Graphics, text, If(ItemsAppearance.Font, Font), e.Bounds,
                                  If(selected, SystemColors.HighlightText, ForeColor),
                                  TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
        End Sub
    End Class

    Public Class Guna2PictureBox
        Inherits PictureBox

        Public ReadOnly Property ShadowDecoration As New ShadowDecoration

        Public Property FillColor As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A plain Label that shows its Text as written, unlike Guna2's, which renders the HTML tags in
    ''' it.
    ''' </summary>
    Public Class Guna2HtmlLabel
        Inherits Label

        Public Sub New()
            AutoSize = True
        End Sub

        Public Property IsSelectionEnabled As Boolean
    End Class

    Public Class Guna2Panel
        Inherits Panel

        Public ReadOnly Property ShadowDecoration As New ShadowDecoration
    End Class

    Public Class Guna2CustomGradientPanel
        Inherits Guna2Panel

        ''' <summary>
        ''' FillColor2 to FillColor4 are only stored and the panel is filled in FillColor alone,
        ''' unlike Guna2, which paints a gradient across the four colours.
        ''' </summary>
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

    Public Class Guna2AnimateWindow
        Inherits Component

        Public Enum AnimateWindowType
            AW_HOR_POSITIVE
            AW_BLEND
        End Enum

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property AnimationType As AnimateWindowType
        Public Property Interval As Integer
    End Class

    Public Class Guna2Transition
        Inherits Component

        Private ReadOnly decorations As New Dictionary(Of Control, AnimatorNS.DecorationType)

        Public Property Cursor As Cursor
        Public Property DefaultAnimation As AnimatorNS.Animation

        Public Sub SetDecoration(control As Control, decoration As AnimatorNS.DecorationType)
            decorations(control) = decoration
        End Sub
    End Class
End Namespace

Namespace Global.Guna.UI2.AnimatorNS

    Public Enum DecorationType
        None
    End Enum

    ''' <summary>The settings of a transition animation; nothing here animates.</summary>
    Public Class Animation
        Public Property AnimateOnlyDifferences As Boolean
        Public Property BlindCoeff As PointF
        Public Property LeafCoeff As Single
        Public Property MaxTime As Single
        Public Property MinTime As Single
        Public Property MosaicCoeff As PointF
        Public Property MosaicShift As PointF
        Public Property MosaicSize As Integer
        Public Property Padding As Padding
        Public Property RotateCoeff As Single
        Public Property RotateLimit As Single
        Public Property ScaleCoeff As PointF
        Public Property SlideCoeff As PointF
        Public Property TimeCoeff As Single
        Public Property TransparencyCoeff As Single
    End Class
End Namespace
