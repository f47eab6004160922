' Stand-in for Infragistics.Win: the Appearance and the enums the forms' designers set. Appearance
' only dresses a control, so its members are plain properties (UltraGrid reads TextHAlign).
Namespace Infragistics.Win

    Public Enum DefaultableBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum HAlign
        [Default]
        Left
        Center
        Right
    End Enum

    ''' <summary>
    ''' Only None and Vertical exist in this stub; the Infragistics GradientStyle also offers other
    ''' directions, such as Horizontal.
    ''' </summary>
    Public Enum GradientStyle
        None
        Vertical
    End Enum

    Public Enum Alpha
        [Default]
        Opaque
        Transparent
    End Enum

    Public Enum ButtonDisplayStyle
        Always
        Never
        OnMouseEnter
    End Enum

    Public Enum EmbeddableElementDisplayStyle
        [Default]
        OfficeXP
    End Enum

    Public Enum UIElementBorderStyle
        [Default]
        Solid
    End Enum

    Public Enum UIElementButtonStyle
        [Default]
        Borderless
        Flat
        Office2003Button
        VisualStudio2005Button
        WindowsLiveToolbarButton
        WindowsVistaButton
    End Enum

    Public Class FontData
        Public Property BoldAsString As String
        Public Property Name As String
        Public Property SizeInPoints As Single
    End Class

    Public Class Appearance
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackGradientStyle As GradientStyle
        Public Property ForeColor As Color
        Public Property Image As Object
        Public Property TextHAlign As HAlign
        Public Property ThemedElementAlpha As Alpha
        Public ReadOnly Property FontData As New FontData
    End Class

End Namespace
