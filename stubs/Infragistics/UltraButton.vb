' Stand-in for Infragistics.Win.Misc.UltraButton: a WinForms Button (its Text and Click); the
' members that only dress it are plain properties.
Namespace Infragistics.Win.Misc

    Public Class UltraButton
        Inherits Button

        Public Property Appearance As Appearance
        Public Property ButtonStyle As UIElementButtonStyle
        Public Property ImageSize As Size
    End Class

End Namespace
