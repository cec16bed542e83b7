' Stand-in for GrapeCity InputMan (a commercial control library that can't be had here):
' Container, a panel that holds other controls.
Namespace GrapeCity.Win.Input

    Public Class Container
        Inherits Panel

        Public Property CaptionFormat As CaptionFormat
        Public Property ApplyCaptionFormat As ApplyToChild
        Public Property SingleBorderColor As Color
    End Class

End Namespace
