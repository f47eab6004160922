' Stand-in for PureComponents.NicePanel: a panel with a header line showing HeaderText and a footer
' line showing FooterText, both kept up to date when the code changes them. The style classes and
' images only dress the panel and are plain properties.
Namespace PureComponents.NicePanel

    Public Enum BorderStyle
        None
        [Double]
        InsetSoft
        Plain
        Raised
        RaisedInner
        Rounded
        Solid
    End Enum

    Public Enum CaptionAlign
        None
        Left
        Top
    End Enum

    Public Enum ContainerImageSize
        [Default]
        Actual
        Normal
        Original
        Small
    End Enum

    Public Enum FillStyle
        Solid
        DiagonalForward
        Fade
        ForwardDiagonalGradient
        Gradient
        GradientBackward
        GradientForward
        GradientHorizontal
        GradientVertical
        Gradient_Horizontal
        Gradient_Vertical
        HorizontalFading
        HorizontalFill
        Office2000
        Pulse
        RadialFill
        VerticalFading
        VerticalFill
        VerticalGradient
        XP
    End Enum

    Public Enum ImageClipArt
        None
        ChartsBars
        Copy
        FilesandFilters
        Lock
        Preview
        PrintBlack
        Printer_yellow
        Timer
    End Enum

    Public Enum PanelHeaderSize
        Normal
        Large
        Medium
        Small
        Tall
        Tiny
    End Enum

    Public Enum Shape
        Standard
        Rectangle
        Rounded
        RoundedRectangle
        Square
        Squared
    End Enum

    Public Class ContainerImage
        Public Property Alignment As ContentAlignment
        Public Property ClipArt As ImageClipArt
        Public Property Image As Image
        Public Property Size As ContainerImageSize
        Public Property Transparency As Integer
    End Class

    Public Class HeaderImage
        Public Property ClipArt As ImageClipArt
        Public Property Image As Image
    End Class

    Public Class ContainerStyle
        Public Property BackColor As Color
        Public Property BaseColor As Color
        Public Property BorderColor As Color
        Public Property BorderStyle As BorderStyle
        Public Property CaptionAlign As CaptionAlign
        Public Property FadeColor As Color
        Public Property FillStyle As FillStyle
        Public Property FlashItemBackColor As Color
        Public Property FocusItemBackColor As Color
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property Shape As Shape
    End Class

    Public Class PanelHeaderStyle
        Public Property BackColor As Color
        Public Property ButtonColor As Color
        Public Property FadeColor As Color
        Public Property FillStyle As FillStyle
        Public Property FlashBackColor As Color
        Public Property FlashFadeColor As Color
        Public Property FlashForeColor As Color
        Public Property Font As Font
        Public Property ForeColor As Color
        Public Property Size As PanelHeaderSize
    End Class

    Public Class PanelStyle
        Public Property ContainerStyle As ContainerStyle
        Public Property FooterStyle As PanelHeaderStyle
        Public Property HeaderStyle As PanelHeaderStyle
    End Class

    Public Class NicePanel
        Inherits Panel

        ''' <summary>
        ''' Header and footer keep these fixed heights, colours and font whatever Style sets,
        ''' because Style is only stored here. PureComponents' panel draws them from Style's
        ''' HeaderStyle and FooterStyle.
        ''' </summary>
        Private ReadOnly m_Header As New Label With {.Height = 26, .TextAlign = ContentAlignment.MiddleLeft, .BackColor = Color.FromArgb(9, 42, 127), .ForeColor = Color.White, .Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Bold)}
        Private ReadOnly m_Footer As New Label With {.Height = 20, .TextAlign = ContentAlignment.MiddleLeft, .BackColor = Color.FromArgb(102, 145, 215), .ForeColor = Color.White}

        Public Sub New()
            Controls.Add(m_Header)
            Controls.Add(m_Footer)
        End Sub

        ' Header and footer lie over the top and bottom of the panel, where the forms leave room.
        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            m_Header.SetBounds(0, 0, Width, m_Header.Height)
            m_Footer.SetBounds(0, Height - m_Footer.Height, Width, m_Footer.Height)
        End Sub

        Public Property HeaderText As String
            Get
                Return m_Header.Text
            End Get
            Set(ByVal value As String)
                m_Header.Text = value
            End Set
        End Property

        Public Property FooterText As String
            Get
                Return m_Footer.Text
            End Get
            Set(ByVal value As String)
                m_Footer.Text = value
            End Set
        End Property

        ' Header and footer stay in front of the controls the form puts in the panel.
        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            m_Header.BringToFront()
            m_Footer.BringToFront()
        End Sub

        Public Property CollapseButton As Boolean
        Public Property ContainerImage As ContainerImage
        Public Property ContextMenuButton As Boolean
        Public Property FooterImage As HeaderImage
        Public Property HeaderImage As HeaderImage
        Public Property IsExpanded As Boolean
        Public Property OriginalFooterVisible As Boolean
        Public Property OriginalHeight As Integer
        Public Property Resizable As Boolean
        Public Property Style As PanelStyle
    End Class

End Namespace
